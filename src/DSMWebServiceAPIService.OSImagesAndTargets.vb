' Exposes SOAP web-service operations as client calls. They assign an operating-system image to
' targets, report where an image is deployed on boot servers, and page through image and target
' lists. Each operation shares one wire call across several forms: a blocking method on Invoke, a
' Begin/End pair on BeginInvoke/EndInvoke, and an event-based Async method on InvokeAsync whose
' completion handler raises a Completed event. The list operations form a trio: an Open call
' returns a list handle and a total, Get calls take that handle with a count, and Close takes the
' handle back. Option Strict Off allows implicit narrowing and late binding, while Option Explicit
' On still requires every variable to be declared.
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
    ''' InvokeAsync runs this when a DeRegisterOSImage call finishes. That operation returns no
    ''' value, so only the error, the cancellation flag and the user state are forwarded, in a plain
    ''' AsyncCompletedEventArgs.
    ''' </summary>
    Private Sub OnDeRegisterOSImageOperationCompleted(ByVal arg As Object)
        ' With no subscriber on the Completed event, the outcome is dropped silently, including
        ' any error, so a caller that needs to see failures must attach a handler before starting
        ' the call.
        If (Not (Me.DeRegisterOSImageCompletedEvent) Is Nothing) Then
            ' The argument arrives as Object because SendOrPostCallback carries a single Object;
            ' the cast throws InvalidCastException if anything other than InvokeCompletedEventArgs
            ' is passed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeRegisterOSImageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal, wrapped: the parameters travel as child elements of one wrapper element in
    ''' the request namespace, and the response is read from the same namespace. IsNullable makes a
    ''' Nothing string go out as an explicit nil element rather than being omitted.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub AssignOSImageToOSIMTargets(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osImage As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal osimTargetNames() As String)
        ' Invoke blocks until the response arrives and throws on a SOAP fault or transport error.
        ' The returned array is ignored because the operation has no result. Values in the Object
        ' array are matched to parameters by position, so their order must follow the declaration.
        Me.Invoke("AssignOSImageToOSIMTargets", New Object() {sessionId, osImage, osimTargetNames})
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking; callback runs on completion, and asyncState is
    ''' handed back through the returned IAsyncResult, which must later go to
    ''' EndAssignOSImageToOSIMTargets.
    ''' </summary>
    Public Function BeginAssignOSImageToOSIMTargets(ByVal sessionId As String, ByVal osImage As String, ByVal osimTargetNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("AssignOSImageToOSIMTargets", New Object() {sessionId, osImage, osimTargetNames}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits if the call is still running and rethrows any error it raised, so it must
    ''' still be called to observe failures even though there is no value to collect.
    ''' </summary>
    Public Sub EndAssignOSImageToOSIMTargets(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing, so the Completed handler sees Nothing in
    ''' UserState.
    ''' </summary>
    Public Overloads Sub AssignOSImageToOSIMTargetsAsync(ByVal sessionId As String, ByVal osImage As String, ByVal osimTargetNames() As String)
        Me.AssignOSImageToOSIMTargetsAsync(sessionId, osImage, osimTargetNames, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate to OnAssignOSImageToOSIMTargetsOperationCompleted is created on the first call
    ''' only and cached in a field, so later calls reuse one instance.
    ''' </summary>
    Public Overloads Sub AssignOSImageToOSIMTargetsAsync(ByVal sessionId As String, ByVal osImage As String, ByVal osimTargetNames() As String, ByVal userState As Object)
        If (Me.AssignOSImageToOSIMTargetsOperationCompleted Is Nothing) Then
            Me.AssignOSImageToOSIMTargetsOperationCompleted = AddressOf Me.OnAssignOSImageToOSIMTargetsOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the Completed event is
        ' raised on that context, such as a UI thread, rather than on the worker that read the
        ' response. userState comes back as the event's UserState.
        Me.InvokeAsync("AssignOSImageToOSIMTargets", New Object() {sessionId, osImage, osimTargetNames}, Me.AssignOSImageToOSIMTargetsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Like the other no-result handlers, this forwards only error, cancellation and user state,
    ''' and nothing happens when no one has subscribed.
    ''' </summary>
    Private Sub OnAssignOSImageToOSIMTargetsOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssignOSImageToOSIMTargetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssignOSImageToOSIMTargetsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The return attributes describe a jagged array. The outer bootServerProps element may be nil.
    ''' Each outer entry is an osimPropertiesArray element holding one inner array, and each inner
    ''' item, at NestingLevel 1, is an osimProperties element that may not be nil.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBootImageDeployedBootServers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bootImage As String) As <System.Xml.Serialization.XmlArrayAttribute("bootServerProps", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false, NestingLevel:=1), System.Xml.Serialization.XmlArrayItemAttribute("osimPropertiesArray", IsNullable:=false)> OSIMProperties()()
        ' Index 0 of results holds the response's return value; this operation has no out
        ' parameters, so nothing else is read.
        Dim results() As Object = Me.Invoke("GetBootImageDeployedBootServers", New Object() {sessionId, bootImage})
        ' A nil bootServerProps element deserializes to Nothing, and CType passes that through, so
        ' callers must handle Nothing as well as an empty outer array.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    ''' <summary>
    ''' The Begin half; the returned IAsyncResult must go to EndGetBootImageDeployedBootServers to
    ''' obtain the array.
    ''' </summary>
    Public Function BeginGetBootImageDeployedBootServers(ByVal sessionId As String, ByVal bootImage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetBootImageDeployedBootServers", New Object() {sessionId, bootImage}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke blocks until completion and rethrows any failure; otherwise element 0 is the same
    ''' jagged array the blocking form returns.
    ''' </summary>
    Public Function EndGetBootImageDeployedBootServers(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),OSIMProperties()())
    End Function
    
    Public Overloads Sub GetBootImageDeployedBootServersAsync(ByVal sessionId As String, ByVal bootImage As String)
        Me.GetBootImageDeployedBootServersAsync(sessionId, bootImage, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same lazy delegate caching as the other Async methods; the array reaches the subscriber
    ''' through the Completed event arguments, not a return value.
    ''' </summary>
    Public Overloads Sub GetBootImageDeployedBootServersAsync(ByVal sessionId As String, ByVal bootImage As String, ByVal userState As Object)
        If (Me.GetBootImageDeployedBootServersOperationCompleted Is Nothing) Then
            Me.GetBootImageDeployedBootServersOperationCompleted = AddressOf Me.OnGetBootImageDeployedBootServersOperationCompleted
        End If
        Me.InvokeAsync("GetBootImageDeployedBootServers", New Object() {sessionId, bootImage}, Me.GetBootImageDeployedBootServersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the no-result handlers, this passes invokeArgs.Results into a dedicated event-args
    ''' type so a subscriber can read the deserialized array.
    ''' </summary>
    Private Sub OnGetBootImageDeployedBootServersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBootImageDeployedBootServersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBootImageDeployedBootServersCompleted(Me, New GetBootImageDeployedBootServersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mirrors GetBootImageDeployedBootServers, but the request carries osImage where that call
    ''' carries bootImage; the response uses the same bootServerProps jagged layout.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSImageDeployedBootServers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osImage As String) As <System.Xml.Serialization.XmlArrayAttribute("bootServerProps", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false, NestingLevel:=1), System.Xml.Serialization.XmlArrayItemAttribute("osimPropertiesArray", IsNullable:=false)> OSIMProperties()()
        Dim results() As Object = Me.Invoke("GetOSImageDeployedBootServers", New Object() {sessionId, osImage})
        ' As with the boot-image variant, a nil outer element yields Nothing rather than an empty
        ' array.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    Public Function BeginGetOSImageDeployedBootServers(ByVal sessionId As String, ByVal osImage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetOSImageDeployedBootServers", New Object() {sessionId, osImage}, callback, asyncState)
    End Function
    
    Public Function EndGetOSImageDeployedBootServers(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),OSIMProperties()())
    End Function
    
    Public Overloads Sub GetOSImageDeployedBootServersAsync(ByVal sessionId As String, ByVal osImage As String)
        Me.GetOSImageDeployedBootServersAsync(sessionId, osImage, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is cached on first use; userState is echoed in
    ''' GetOSImageDeployedBootServersCompleted.
    ''' </summary>
    Public Overloads Sub GetOSImageDeployedBootServersAsync(ByVal sessionId As String, ByVal osImage As String, ByVal userState As Object)
        If (Me.GetOSImageDeployedBootServersOperationCompleted Is Nothing) Then
            Me.GetOSImageDeployedBootServersOperationCompleted = AddressOf Me.OnGetOSImageDeployedBootServersOperationCompleted
        End If
        Me.InvokeAsync("GetOSImageDeployedBootServers", New Object() {sessionId, osImage}, Me.GetOSImageDeployedBootServersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSImageDeployedBootServersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOSImageDeployedBootServersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole result array goes into the event arguments, so the jagged array is read
            ' from there by subscribers.
            RaiseEvent GetOSImageDeployedBootServersCompleted(Me, New GetOSImageDeployedBootServersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a list of OS images on the service. The request carries the session,
    ''' isBootServerSupplied with bootServerName, the filter array combined according to matchAll,
    ''' and a sort property with direction. The four ByRef parameters are outputs only: their
    ''' incoming values are never sent and are always overwritten.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenOSImageList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bootServerName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osImageFilterArray", IsNullable:=false)> ByVal filter() As OSImageFilter, ByVal matchAll As Boolean, ByVal sortProperty As OSIMAGEPROPERTY, ByVal ascending As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfImages As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfImagesSpecified As Boolean)
        ' Only the seven input values are packed into the request; the ByRef outputs are not part
        ' of it.
        Dim results() As Object = Me.Invoke("OpenOSImageList", New Object() {sessionId, isBootServerSupplied, bootServerName, filter, matchAll, sortProperty, ascending})
        ' results lists the response's out values in ByRef order: handle, its flag, total, its
        ' flag. For example, {42, True, 7, True} sets OpenListHandle to 42,
        ' OpenListHandleSpecified to True and totalNoOfImages to 7; a nil handle leaves
        ' OpenListHandle without a value.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Converting Nothing to Boolean with CType yields False, so a missing flag reads as not
        ' specified instead of throwing.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' GetOSImages and CloseOSImageList take listHandle as a plain Long, so the caller must
        ' unwrap this Nullable, for example with OpenListHandle.Value, which throws when no value
        ' came back.
        totalNoOfImages = CType(results(2),System.Nullable(Of Long))
        totalNoOfImagesSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' The Begin form sends the same seven inputs; the four outputs become available only through
    ''' EndOpenOSImageList with the returned IAsyncResult.
    ''' </summary>
    Public Function BeginOpenOSImageList(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootServerName As String, ByVal filter() As OSImageFilter, ByVal matchAll As Boolean, ByVal sortProperty As OSIMAGEPROPERTY, ByVal ascending As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenOSImageList", New Object() {sessionId, isBootServerSupplied, bootServerName, filter, matchAll, sortProperty, ascending}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Here the outputs move to this End method. They are filled from EndInvoke's array in the same
    ''' index order as the blocking form, after any failure has been rethrown.
    ''' </summary>
    Public Sub EndOpenOSImageList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfImages As System.Nullable(Of Long), ByRef totalNoOfImagesSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfImages = CType(results(2),System.Nullable(Of Long))
        totalNoOfImagesSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenOSImageListAsync(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootServerName As String, ByVal filter() As OSImageFilter, ByVal matchAll As Boolean, ByVal sortProperty As OSIMAGEPROPERTY, ByVal ascending As Boolean)
        Me.OpenOSImageListAsync(sessionId, isBootServerSupplied, bootServerName, filter, matchAll, sortProperty, ascending, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate on first use and queues the call; the outputs reach
    ''' subscribers through OpenOSImageListCompleted instead of ByRef parameters.
    ''' </summary>
    Public Overloads Sub OpenOSImageListAsync(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootServerName As String, ByVal filter() As OSImageFilter, ByVal matchAll As Boolean, ByVal sortProperty As OSIMAGEPROPERTY, ByVal ascending As Boolean, ByVal userState As Object)
        If (Me.OpenOSImageListOperationCompleted Is Nothing) Then
            Me.OpenOSImageListOperationCompleted = AddressOf Me.OnOpenOSImageListOperationCompleted
        End If
        Me.InvokeAsync("OpenOSImageList", New Object() {sessionId, isBootServerSupplied, bootServerName, filter, matchAll, sortProperty, ascending}, Me.OpenOSImageListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The whole result array, ordered handle, flag, total, flag, is handed to
    ''' OpenOSImageListCompletedEventArgs, but only when a handler is attached.
    ''' </summary>
    Private Sub OnOpenOSImageListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenOSImageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenOSImageListCompleted(Me, New OpenOSImageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads entries from a list opened by OpenOSImageList. listHandle must be the unwrapped handle
    ''' from that call, and noOfImages is sent as the requested count. The response wraps entries in
    ''' arrayOfImages with one props element each.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSImages(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfImages As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfImages", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("props", IsNullable:=false)> OSImageProperties()
        ' Index 0 is the only value read; a nil arrayOfImages element gives Nothing.
        Dim results() As Object = Me.Invoke("GetOSImages", New Object() {sessionId, listHandle, noOfImages})
        Return CType(results(0),OSImageProperties())
    End Function
    
    ''' <summary>
    ''' The Begin half; pass its IAsyncResult to EndGetOSImages to get the entries.
    ''' </summary>
    Public Function BeginGetOSImages(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfImages As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetOSImages", New Object() {sessionId, listHandle, noOfImages}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure from the call; otherwise it returns element 0, exactly as the blocking
    ''' form does.
    ''' </summary>
    Public Function EndGetOSImages(ByVal asyncResult As System.IAsyncResult) As OSImageProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),OSImageProperties())
    End Function
    
    Public Overloads Sub GetOSImagesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfImages As Long)
        Me.GetOSImagesAsync(sessionId, listHandle, noOfImages, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy delegate setup as elsewhere; the entries arrive through GetOSImagesCompleted.
    ''' </summary>
    Public Overloads Sub GetOSImagesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfImages As Long, ByVal userState As Object)
        If (Me.GetOSImagesOperationCompleted Is Nothing) Then
            Me.GetOSImagesOperationCompleted = AddressOf Me.OnGetOSImagesOperationCompleted
        End If
        Me.InvokeAsync("GetOSImages", New Object() {sessionId, listHandle, noOfImages}, Me.GetOSImagesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Results are forwarded into GetOSImagesCompletedEventArgs, so subscribers read the entries
    ''' from the event.
    ''' </summary>
    Private Sub OnGetOSImagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOSImagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOSImagesCompleted(Me, New GetOSImagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the session and a list handle from OpenOSImageList and returns no value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseOSImageList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' With no return value, the only sign that closing failed is the exception Invoke throws.
        Me.Invoke("CloseOSImageList", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseOSImageList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseOSImageList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must still be called after BeginCloseOSImageList, because only EndInvoke surfaces a failed
    ''' close.
    ''' </summary>
    Public Sub EndCloseOSImageList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseOSImageListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseOSImageListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is cached on first use; CloseOSImageListCompleted reports only
    ''' error, cancellation and user state.
    ''' </summary>
    Public Overloads Sub CloseOSImageListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseOSImageListOperationCompleted Is Nothing) Then
            Me.CloseOSImageListOperationCompleted = AddressOf Me.OnCloseOSImageListOperationCompleted
        End If
        Me.InvokeAsync("CloseOSImageList", New Object() {sessionId, listHandle}, Me.CloseOSImageListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseOSImageListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseOSImageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs suffice here because the close operation has no result
            ' to carry.
            RaiseEvent CloseOSImageListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The target-list counterpart of OpenOSImageList: it takes an OSIMTargetFilter array and an
    ''' OSIMTARGETPROPERTY sort key, and its output order and nullability match the image list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenOSIMTargetList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bootServerName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimTargetFilterArray", IsNullable:=false)> ByVal filter() As OSIMTargetFilter, ByVal matchAll As Boolean, ByVal sortProperty As OSIMTARGETPROPERTY, ByVal ascending As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfOSIMTargets As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfOSIMTargetsSpecified As Boolean)
        ' As with the image list, only the seven inputs are sent and the four ByRef outputs are
        ' overwritten from the response.
        Dim results() As Object = Me.Invoke("OpenOSIMTargetList", New Object() {sessionId, isBootServerSupplied, bootServerName, filter, matchAll, sortProperty, ascending})
        ' Same index order as the image list. For example, {5, True, 120, True} sets the handle to
        ' 5 and totalNoOfOSIMTargets to 120.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfOSIMTargets = CType(results(2),System.Nullable(Of Long))
        ' A missing flag converts from Nothing to False.
        totalNoOfOSIMTargetsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Function BeginOpenOSIMTargetList(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootServerName As String, ByVal filter() As OSIMTargetFilter, ByVal matchAll As Boolean, ByVal sortProperty As OSIMTARGETPROPERTY, ByVal ascending As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenOSIMTargetList", New Object() {sessionId, isBootServerSupplied, bootServerName, filter, matchAll, sortProperty, ascending}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Fills the same four outputs from EndInvoke's array in the blocking form's index order, after
    ''' rethrowing any failure.
    ''' </summary>
    Public Sub EndOpenOSIMTargetList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfOSIMTargets As System.Nullable(Of Long), ByRef totalNoOfOSIMTargetsSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfOSIMTargets = CType(results(2),System.Nullable(Of Long))
        totalNoOfOSIMTargetsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenOSIMTargetListAsync(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootServerName As String, ByVal filter() As OSIMTargetFilter, ByVal matchAll As Boolean, ByVal sortProperty As OSIMTARGETPROPERTY, ByVal ascending As Boolean)
        Me.OpenOSIMTargetListAsync(sessionId, isBootServerSupplied, bootServerName, filter, matchAll, sortProperty, ascending, Nothing)
    End Sub
    
    Public Overloads Sub OpenOSIMTargetListAsync(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootServerName As String, ByVal filter() As OSIMTargetFilter, ByVal matchAll As Boolean, ByVal sortProperty As OSIMTARGETPROPERTY, ByVal ascending As Boolean, ByVal userState As Object)
        If (Me.OpenOSIMTargetListOperationCompleted Is Nothing) Then
            Me.OpenOSIMTargetListOperationCompleted = AddressOf Me.OnOpenOSIMTargetListOperationCompleted
        End If
        ' The completion delegate is cached on first use; outputs reach subscribers through
        ' OpenOSIMTargetListCompleted.
        Me.InvokeAsync("OpenOSIMTargetList", New Object() {sessionId, isBootServerSupplied, bootServerName, filter, matchAll, sortProperty, ascending}, Me.OpenOSIMTargetListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The whole result array goes into OpenOSIMTargetListCompletedEventArgs when a handler is
    ''' attached.
    ''' </summary>
    Private Sub OnOpenOSIMTargetListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenOSIMTargetListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenOSIMTargetListCompleted(Me, New OpenOSIMTargetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads entries from a list opened by OpenOSIMTargetList, using its unwrapped handle and
    ''' noOfOSIMTargets as the requested count; entries come wrapped in arrayOfOSIMTargets with
    ''' props items.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSIMTargets(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfOSIMTargets As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfOSIMTargets", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("props", IsNullable:=false)> OSIMTargetProperties()
        Dim results() As Object = Me.Invoke("GetOSIMTargets", New Object() {sessionId, listHandle, noOfOSIMTargets})
        ' A nil arrayOfOSIMTargets element yields Nothing, so callers must check for it before
        ' iterating.
        Return CType(results(0),OSIMTargetProperties())
    End Function
    
    ''' <summary>
    ''' The Begin half; hand its IAsyncResult to EndGetOSIMTargets.
    ''' </summary>
    Public Function BeginGetOSIMTargets(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfOSIMTargets As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetOSIMTargets", New Object() {sessionId, listHandle, noOfOSIMTargets}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure, then returns element 0 of EndInvoke's array as the target entries.
    ''' </summary>
    Public Function EndGetOSIMTargets(ByVal asyncResult As System.IAsyncResult) As OSIMTargetProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),OSIMTargetProperties())
    End Function
    
    ''' <summary>
    ''' Convenience overload that forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetOSIMTargetsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfOSIMTargets As Long)
        Me.GetOSIMTargetsAsync(sessionId, listHandle, noOfOSIMTargets, Nothing)
    End Sub
    
End Class
