Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenScalabilityServerList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal scalabilityServerPropertiesRequired As ScalabilityServerPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfServers As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfServersSpecified As Boolean)
        ' The reply values come back in the order of OpenScalabilityServerListCompletedEventArgs:
        ' handle, its Specified flag, server count, its Specified flag.
        Dim results() As Object = Me.Invoke("OpenScalabilityServerList", New Object() {sessionId, scalabilityServerPropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfServers = CType(results(2),System.Nullable(Of Long))
        totalNoOfServersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenScalabilityServerList(ByVal sessionId As String, ByVal scalabilityServerPropertiesRequired As ScalabilityServerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later be passed
        ' to EndOpenScalabilityServerList to get the handle and the count. The callback runs when
        ' the reply arrives, and asyncState can be read back through the result's AsyncState.
        Return Me.BeginInvoke("OpenScalabilityServerList", New Object() {sessionId, scalabilityServerPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenScalabilityServerList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfServers As System.Nullable(Of Long), ByRef totalNoOfServersSpecified As Boolean)
        ' EndInvoke gives back the same reply array that Invoke returns in the synchronous method,
        ' so the indexes below match those in OpenScalabilityServerList. A SOAP fault raised
        ' during the call surfaces here as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' This unpacking must stay in step with the synchronous method. Changing the order in one
        ' place and not the other would swap the handle with the server count.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfServers = CType(results(2),System.Nullable(Of Long))
        totalNoOfServersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenScalabilityServerListAsync(ByVal sessionId As String, ByVal scalabilityServerPropertiesRequired As ScalabilityServerPropertiesRequired)
        ' Passing Nothing as userState means a completion handler cannot tell this call apart from
        ' other calls started through this overload.
        Me.OpenScalabilityServerListAsync(sessionId, scalabilityServerPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenScalabilityServerListAsync(ByVal sessionId As String, ByVal scalabilityServerPropertiesRequired As ScalabilityServerPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created only on the first asynchronous call of this kind on a
        ' proxy instance. It is then cached in a field, so later calls reuse it.
        If (Me.OpenScalabilityServerListOperationCompleted Is Nothing) Then
            Me.OpenScalabilityServerListOperationCompleted = AddressOf Me.OnOpenScalabilityServerListOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the cached delegate receives an
        ' InvokeCompletedEventArgs carrying the reply array, the error, the cancellation flag and
        ' this userState.
        Me.InvokeAsync("OpenScalabilityServerList", New Object() {sessionId, scalabilityServerPropertiesRequired}, Me.OpenScalabilityServerListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class's untyped completion callback into the typed
    ''' OpenScalabilityServerListCompleted event.
    ''' </summary>
    Private Sub OnOpenScalabilityServerListOperationCompleted(ByVal arg As Object)
        ' OpenScalabilityServerListCompletedEvent is the event's backing field. When nobody has
        ' subscribed, the reply is dropped without notice, and so is any error it carries.
        If (Not (Me.OpenScalabilityServerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error and Cancelled are forwarded without being read here. A subscriber
            ' should check Error and Cancelled before reading the handle or the count from the
            ' event args.
            RaiseEvent OpenScalabilityServerListCompleted(Me, New OpenScalabilityServerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetScalabilityServers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfServers As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetScalabilityServersReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("scalabilityServerPropertiesArray", IsNullable:=false)> ScalabilityServerProperties()
        ' listHandle is a plain Long, while OpenScalabilityServerList returns the handle as
        ' Nullable(Of Long). A caller therefore passes OpenListHandle.Value, which throws
        ' InvalidOperationException when that handle came back empty. Nothing here checks
        ' listHandle or noOfServers; they are sent as given.
        Dim results() As Object = Me.Invoke("GetScalabilityServers", New Object() {sessionId, listHandle, noOfServers})
        ' The return array is declared nullable, so a nil reply element comes back as Nothing
        ' rather than as an empty array. Test for Nothing before looping. The individual items are
        ' declared non-nullable.
        Return CType(results(0),ScalabilityServerProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetScalabilityServers(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfServers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must list sessionId, listHandle and noOfServers in the same order as
        ' the synchronous call. Otherwise the two Long values would be silently swapped on the
        ' wire.
        Return Me.BeginInvoke("GetScalabilityServers", New Object() {sessionId, listHandle, noOfServers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetScalabilityServers(ByVal asyncResult As System.IAsyncResult) As ScalabilityServerProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as in GetScalabilityServers, so this can also return Nothing.
        Return CType(results(0),ScalabilityServerProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetScalabilityServersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfServers As Long)
        ' Forwards with a Nothing userState to the overload that does the work.
        Me.GetScalabilityServersAsync(sessionId, listHandle, noOfServers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetScalabilityServersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfServers As Long, ByVal userState As Object)
        ' Each operation caches its own delegate in its own field. Completions of different
        ' operations therefore never reach each other's handlers.
        If (Me.GetScalabilityServersOperationCompleted Is Nothing) Then
            Me.GetScalabilityServersOperationCompleted = AddressOf Me.OnGetScalabilityServersOperationCompleted
        End If
        ' Both overloads of GetScalabilityServersAsync end up here, and the argument order must
        ' match the SOAP method's parameter order.
        Me.InvokeAsync("GetScalabilityServers", New Object() {sessionId, listHandle, noOfServers}, Me.GetScalabilityServersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetScalabilityServersOperationCompleted(ByVal arg As Object)
        ' Without a subscriber to GetScalabilityServersCompleted, the fetched servers and any
        ' error are discarded.
        If (Not (Me.GetScalabilityServersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed to GetScalabilityServersCompletedEventArgs, which
            ' owns the job of exposing the server array.
            RaiseEvent GetScalabilityServersCompleted(Me, New GetScalabilityServersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseScalabilityServerList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The operation returns nothing, so the reply array is ignored. The call still blocks
        ' until the server answers, and a SOAP fault surfaces here as an exception.
        Me.Invoke("CloseScalabilityServerList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseScalabilityServerList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same arguments as the synchronous close. The IAsyncResult must go to
        ' EndCloseScalabilityServerList.
        Return Me.BeginInvoke("CloseScalabilityServerList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseScalabilityServerList(ByVal asyncResult As System.IAsyncResult)
        ' Needed even though there is no result: it completes the asynchronous call, and it is
        ' where a failure of the close is rethrown.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseScalabilityServerListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with a Nothing userState.
        Me.CloseScalabilityServerListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseScalabilityServerListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The delegate is cached once per instance, as for the other operations.
        If (Me.CloseScalabilityServerListOperationCompleted Is Nothing) Then
            Me.CloseScalabilityServerListOperationCompleted = AddressOf Me.OnCloseScalabilityServerListOperationCompleted
        End If
        ' Sends sessionId and listHandle in the same order as the synchronous close.
        Me.InvokeAsync("CloseScalabilityServerList", New Object() {sessionId, listHandle}, Me.CloseScalabilityServerListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseScalabilityServerListOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a failed close goes unnoticed.
        If (Not (Me.CloseScalabilityServerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There are no result values, so the plain AsyncCompletedEventArgs is used and
            ' invokeArgs.Results is not passed on. Subscribers only learn whether the call
            ' succeeded, failed or was cancelled.
            RaiseEvent CloseScalabilityServerListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSImageParameters(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osImage As String) As <System.Xml.Serialization.XmlArrayAttribute("osImageParameters", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false)> OSIMPropertiesWithDesc()
        ' The items are named osimProperties, as inside ArrayOfOSIMIRParametersWithDesc.
        Dim results() As Object = Me.Invoke("GetOSImageParameters", New Object() {sessionId, osImage})
        ' A nil osImageParameters element gives Nothing rather than an empty array, because the
        ' array is declared nullable.
        Return CType(results(0),OSIMPropertiesWithDesc())
    End Function
    
    '''<remarks/>
    Public Function BeginGetOSImageParameters(ByVal sessionId As String, ByVal osImage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' osImage is sent as an unchecked string, in the same position as in the synchronous call.
        Return Me.BeginInvoke("GetOSImageParameters", New Object() {sessionId, osImage}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetOSImageParameters(ByVal asyncResult As System.IAsyncResult) As OSIMPropertiesWithDesc()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as in GetOSImageParameters, so the result can be Nothing here as well.
        Return CType(results(0),OSIMPropertiesWithDesc())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOSImageParametersAsync(ByVal sessionId As String, ByVal osImage As String)
        ' Forwards with a Nothing userState.
        Me.GetOSImageParametersAsync(sessionId, osImage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOSImageParametersAsync(ByVal sessionId As String, ByVal osImage As String, ByVal userState As Object)
        ' The delegate is created once and stored for later GetOSImageParameters calls on this
        ' proxy.
        If (Me.GetOSImageParametersOperationCompleted Is Nothing) Then
            Me.GetOSImageParametersOperationCompleted = AddressOf Me.OnGetOSImageParametersOperationCompleted
        End If
        ' Starts the request; the result arrives only through GetOSImageParametersCompleted.
        Me.InvokeAsync("GetOSImageParameters", New Object() {sessionId, osImage}, Me.GetOSImageParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSImageParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOSImageParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The parameter array stays inside Results until
            ' GetOSImageParametersCompletedEventArgs unpacks it. Check Error first.
            RaiseEvent GetOSImageParametersCompleted(Me, New GetOSImageParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBootServerList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("bootServerProps", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false, NestingLevel:=1), System.Xml.Serialization.XmlArrayItemAttribute("osimPropertiesArray", IsNullable:=false)> OSIMProperties()()
        ' One row of name/value pairs per boot server, as GetBootImageDeployedBootServers
        ' answers.
        Dim results() As Object = Me.Invoke("GetBootServerList", New Object() {sessionId})
        ' The outer array has one element per osimPropertiesArray element, and each inner array
        ' holds that element's osimProperties items, which NestingLevel 1 names. For example, a
        ' reply with two boot servers of three properties each gives an outer Length of 2 and
        ' inner Lengths of 3. Only the outer array is declared nullable.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Function BeginGetBootServerList(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only sessionId is sent; the list is not filtered on the client side.
        Return Me.BeginInvoke("GetBootServerList", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetBootServerList(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the same jagged shape as GetBootServerList.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBootServerListAsync(ByVal sessionId As String)
        ' Forwards with a Nothing userState.
        Me.GetBootServerListAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBootServerListAsync(ByVal sessionId As String, ByVal userState As Object)
        ' The delegate is cached once per instance.
        If (Me.GetBootServerListOperationCompleted Is Nothing) Then
            Me.GetBootServerListOperationCompleted = AddressOf Me.OnGetBootServerListOperationCompleted
        End If
        ' The argument array holds just sessionId, matching the synchronous call.
        Me.InvokeAsync("GetBootServerList", New Object() {sessionId}, Me.GetBootServerListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBootServerListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBootServerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetBootServerListCompletedEventArgs receives the raw Results, and the jagged array
            ' is read from it.
            RaiseEvent GetBootServerListCompleted(Me, New GetBootServerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeRegisterBootImage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bootImage As String)
        ' The response carries no values, so success is shown only by this call returning without
        ' an exception.
        Me.Invoke("DeRegisterBootImage", New Object() {sessionId, bootImage})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeRegisterBootImage(ByVal sessionId As String, ByVal bootImage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult must be ended with EndDeRegisterBootImage, or a failure goes unseen.
        Return Me.BeginInvoke("DeRegisterBootImage", New Object() {sessionId, bootImage}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeRegisterBootImage(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the asynchronous deregistration; it returns nothing otherwise.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeRegisterBootImageAsync(ByVal sessionId As String, ByVal bootImage As String)
        ' Forwards with a Nothing userState.
        Me.DeRegisterBootImageAsync(sessionId, bootImage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeRegisterBootImageAsync(ByVal sessionId As String, ByVal bootImage As String, ByVal userState As Object)
        ' The delegate is created on first use and reused afterwards.
        If (Me.DeRegisterBootImageOperationCompleted Is Nothing) Then
            Me.DeRegisterBootImageOperationCompleted = AddressOf Me.OnDeRegisterBootImageOperationCompleted
        End If
        ' Sends sessionId and bootImage in the same order as the synchronous call.
        Me.InvokeAsync("DeRegisterBootImage", New Object() {sessionId, bootImage}, Me.DeRegisterBootImageOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeRegisterBootImageOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeRegisterBootImageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the close operation, only the error, the cancellation flag and the userState
            ' are reported, because the reply has no values.
            RaiseEvent DeRegisterBootImageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeRegisterOSImage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osImage As String)
        ' Blocks until the server answers. Failure shows up only as an exception, since nothing is
        ' returned.
        Me.Invoke("DeRegisterOSImage", New Object() {sessionId, osImage})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeRegisterOSImage(ByVal sessionId As String, ByVal osImage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must be paired with EndDeRegisterOSImage, which is where errors surface.
        Return Me.BeginInvoke("DeRegisterOSImage", New Object() {sessionId, osImage}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeRegisterOSImage(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and rethrows its failure, if any.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeRegisterOSImageAsync(ByVal sessionId As String, ByVal osImage As String)
        ' Forwards with a Nothing userState.
        Me.DeRegisterOSImageAsync(sessionId, osImage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeRegisterOSImageAsync(ByVal sessionId As String, ByVal osImage As String, ByVal userState As Object)
        If (Me.DeRegisterOSImageOperationCompleted Is Nothing) Then
            ' OnDeRegisterOSImageOperationCompleted stands in DSMWebServiceAPIService.OSImagesAndTargets.vb.
            Me.DeRegisterOSImageOperationCompleted = AddressOf Me.OnDeRegisterOSImageOperationCompleted
        End If
        ' Both DeRegisterOSImageAsync overloads end here. The OS image name is sent unchanged,
        ' after sessionId.
        Me.InvokeAsync("DeRegisterOSImage", New Object() {sessionId, osImage}, Me.DeRegisterOSImageOperationCompleted, userState)
    End Sub
    
End Class
