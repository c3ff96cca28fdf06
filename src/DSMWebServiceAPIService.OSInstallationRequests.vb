' Client-side SOAP calls for OS installation work on a remote service: start a reinstall on a
' target chosen by MAC address or by label, reactivate an installation by name, list registered
' computers of two kinds, and read one or all installation requests for a target. Most operations
' come in a blocking form, a Begin/End pair, and an event-based Async form that has an overload
' with no userState. The Async forms share one pattern. A completion delegate is cached per
' operation and passed to InvokeAsync, and its handler turns the framework's completion arguments
' into that operation's Completed event. All calls go through the base SoapHttpClientProtocol,
' which supplies the endpoint and transport.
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
    Public Overloads Sub ReActivateOSInstallationByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date, ByVal userState As Object)
        ' The completion delegate is built only on first use and kept in a field, so later calls
        ' reuse one SendOrPostCallback instead of allocating one per call; it has to exist before
        ' InvokeAsync, which calls it when the request ends.
        If (Me.ReActivateOSInstallationByNameOperationCompleted Is Nothing) Then
            Me.ReActivateOSInstallationByNameOperationCompleted = AddressOf Me.OnReActivateOSInstallationByNameOperationCompleted
        End If
        ' The array is matched by position to the parameters of the SOAP method named in the first
        ' argument, so its order must follow that method's parameter list exactly. Each Boolean
        ' value travels directly before its companion Supplied flag. CancelAsync finds a pending
        ' call by its userState, so concurrent calls should each get a distinct one.
        Me.InvokeAsync("ReActivateOSInstallationByName", New Object() {sessionId, osimTargetComputerLabel, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime}, Me.ReActivateOSInstallationByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous request finishes, on the synchronization context that was current
    ''' when InvokeAsync was called, so a UI caller's handlers run on its UI thread.
    ''' </summary>
    Private Sub OnReActivateOSInstallationByNameOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing while no handler is attached; in that case
        ' the outcome, including any error, is dropped without raising anything.
        If (Not (Me.ReActivateOSInstallationByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This operation returns no data, so plain AsyncCompletedEventArgs are enough; a
            ' failure is not thrown here but handed over in Error, which handlers should check
            ' before trusting the call went through.
            RaiseEvent ReActivateOSInstallationByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ReInstallOS(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean,  _
                ByVal activateTime As Date)
        ' Blocks until the response arrives; a SOAP fault from the server surfaces as a
        ' SoapException and a network failure as a WebException. The wrapped literal style sends
        ' each argument as a child element of one element named after the operation, and
        ' IsNullable makes a Nothing session or address go out as a nil element rather than being
        ' left out.
        Me.Invoke("ReInstallOS", New Object() {sessionId, osimTargetMACAddress, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime})
    End Sub
    
    '''<remarks/>
    Public Function BeginReInstallOS(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same request as ReInstallOS without blocking; the callback, if given, runs when the
        ' response is in, and the returned IAsyncResult must later be passed to EndReInstallOS on
        ' this same instance.
        Return Me.BeginInvoke("ReInstallOS", New Object() {sessionId, osimTargetMACAddress, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndReInstallOS(ByVal asyncResult As System.IAsyncResult)
        ' Waits if the call has not finished, then rethrows any fault or transport error from it;
        ' the void operation yields no value, so the result array is ignored.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ReInstallOSAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date)
        ' Passes Nothing as userState, so every call made through this overload reports the same
        ' null state and handlers cannot tell such calls apart.
        Me.ReInstallOSAsync(sessionId, osimTargetMACAddress, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ReInstallOSAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date, ByVal userState As Object)
        ' Same lazy caching as for the other operations, with a field of its own, so completions
        ' of different operations never mix.
        If (Me.ReInstallOSOperationCompleted Is Nothing) Then
            Me.ReInstallOSOperationCompleted = AddressOf Me.OnReInstallOSOperationCompleted
        End If
        ' Argument order must match ReInstallOS above, since both name the same SOAP method.
        Me.InvokeAsync("ReInstallOS", New Object() {sessionId, osimTargetMACAddress, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime}, Me.ReInstallOSOperationCompleted, userState)
    End Sub
    
    Private Sub OnReInstallOSOperationCompleted(ByVal arg As Object)
        ' With no handler attached the completion is discarded, failure included.
        If (Not (Me.ReInstallOSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors reach the caller only through Error on these arguments, never as an
            ' exception.
            RaiseEvent ReInstallOSCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ReInstallOSByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean,  _
                ByVal activateTime As Date)
        ' Identical to ReInstallOS except that the target is picked by its label instead of its
        ' MAC address; the order of the remaining flags is unchanged.
        Me.Invoke("ReInstallOSByName", New Object() {sessionId, osimTargetComputerLabel, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime})
    End Sub
    
    '''<remarks/>
    Public Function BeginReInstallOSByName(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair with EndReInstallOSByName, passing back the returned IAsyncResult.
        Return Me.BeginInvoke("ReInstallOSByName", New Object() {sessionId, osimTargetComputerLabel, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndReInstallOSByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the request started by BeginReInstallOSByName.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ReInstallOSByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date)
        ' Forwards with a null userState.
        Me.ReInstallOSByNameAsync(sessionId, osimTargetComputerLabel, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ReInstallOSByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date, ByVal userState As Object)
        ' Cached on first use, like the other completion delegates.
        If (Me.ReInstallOSByNameOperationCompleted Is Nothing) Then
            Me.ReInstallOSByNameOperationCompleted = AddressOf Me.OnReInstallOSByNameOperationCompleted
        End If
        ' Positions must match ReInstallOSByName's parameters.
        Me.InvokeAsync("ReInstallOSByName", New Object() {sessionId, osimTargetComputerLabel, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime}, Me.ReInstallOSByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnReInstallOSByNameOperationCompleted(ByVal arg As Object)
        ' No handler attached means nothing is raised.
        If (Not (Me.ReInstallOSByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Void operation, so only error, cancellation and userState are passed on.
            RaiseEvent ReInstallOSByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnnamedOSIMRegisteredComputers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayItemAttribute("osimPropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("arrayOfosimTargetAttributes", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false, NestingLevel:=1)> OSIMProperties()()
        ' Invoke returns the deserialized out values in order; with a single return value it sits
        ' at index 0.
        Dim results() As Object = Me.Invoke("GetUnnamedOSIMRegisteredComputers", New Object() {sessionId})
        ' Jagged result: the outer array holds one entry per osimPropertiesArray element and each
        ' inner array the osimProperties inside it. For example, a reply with two groups of 3 and
        ' 1 properties gives an outer length of 2 with inner lengths 3 and 1. A nil reply yields
        ' Nothing, so callers must test for it before indexing.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnnamedOSIMRegisteredComputers(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Finish with EndGetUnnamedOSIMRegisteredComputers to get the array.
        Return Me.BeginInvoke("GetUnnamedOSIMRegisteredComputers", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnnamedOSIMRegisteredComputers(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()()
        ' Blocks until done, and rethrows any fault before a result is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast and Nothing case as the blocking form.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnnamedOSIMRegisteredComputersAsync(ByVal sessionId As String)
        ' Forwards with a null userState.
        Me.GetUnnamedOSIMRegisteredComputersAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnnamedOSIMRegisteredComputersAsync(ByVal sessionId As String, ByVal userState As Object)
        ' Cached once, then reused.
        If (Me.GetUnnamedOSIMRegisteredComputersOperationCompleted Is Nothing) Then
            Me.GetUnnamedOSIMRegisteredComputersOperationCompleted = AddressOf Me.OnGetUnnamedOSIMRegisteredComputersOperationCompleted
        End If
        ' Only the session goes in the request; the result arrives through the event, not a return
        ' value.
        Me.InvokeAsync("GetUnnamedOSIMRegisteredComputers", New Object() {sessionId}, Me.GetUnnamedOSIMRegisteredComputersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnnamedOSIMRegisteredComputersOperationCompleted(ByVal arg As Object)
        ' No handler attached means the fetched data is dropped.
        If (Not (Me.GetUnnamedOSIMRegisteredComputersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the void operations, the raw Results array is handed to the operation's own
            ' event-args type so handlers can reach the returned computers.
            RaiseEvent GetUnnamedOSIMRegisteredComputersCompleted(Me, New GetUnnamedOSIMRegisteredComputersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnmanagedOSIMRegisteredComputers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false, NestingLevel:=1), System.Xml.Serialization.XmlArrayAttribute("arrayOfosimTargetAttributes", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimPropertiesArray", IsNullable:=false)> OSIMProperties()()
        ' Same shape of request as the unnamed listing, aimed at another server operation.
        Dim results() As Object = Me.Invoke("GetUnmanagedOSIMRegisteredComputers", New Object() {sessionId})
        ' Outer array per computer group, inner per property; Nothing when the reply is nil.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnmanagedOSIMRegisteredComputers(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Complete with EndGetUnmanagedOSIMRegisteredComputers.
        Return Me.BeginInvoke("GetUnmanagedOSIMRegisteredComputers", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnmanagedOSIMRegisteredComputers(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()()
        ' Rethrows any failure of the pending call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast and Nothing case as the blocking form.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnmanagedOSIMRegisteredComputersAsync(ByVal sessionId As String)
        ' Forwards with a null userState.
        Me.GetUnmanagedOSIMRegisteredComputersAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnmanagedOSIMRegisteredComputersAsync(ByVal sessionId As String, ByVal userState As Object)
        ' Cached once, then reused.
        If (Me.GetUnmanagedOSIMRegisteredComputersOperationCompleted Is Nothing) Then
            Me.GetUnmanagedOSIMRegisteredComputersOperationCompleted = AddressOf Me.OnGetUnmanagedOSIMRegisteredComputersOperationCompleted
        End If
        ' The result is delivered to GetUnmanagedOSIMRegisteredComputersCompleted handlers.
        Me.InvokeAsync("GetUnmanagedOSIMRegisteredComputers", New Object() {sessionId}, Me.GetUnmanagedOSIMRegisteredComputersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnmanagedOSIMRegisteredComputersOperationCompleted(ByVal arg As Object)
        ' No handler attached means the result is dropped.
        If (Not (Me.GetUnmanagedOSIMRegisteredComputersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are passed on so handlers can read the returned array.
            RaiseEvent GetUnmanagedOSIMRegisteredComputersCompleted(Me, New GetUnmanagedOSIMRegisteredComputersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSInstallationRequest(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal osimTargetMACAddress As String, ByVal confType As WSOSIMCONFTYPE, ByVal confTypeSupplied As Boolean) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfInstallationRequestProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false)> OSIMProperties()
        ' confType is always sent together with confTypeSupplied, which follows it in the array,
        ' and the order must match the server's parameter list.
        Dim results() As Object = Me.Invoke("GetOSInstallationRequest", New Object() {sessionId, osimTargetMACAddress, confType, confTypeSupplied})
        ' Single-level array here: one request's properties, one OSIMProperties per element, or
        ' Nothing for a nil reply.
        Return CType(results(0),OSIMProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetOSInstallationRequest(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal confType As WSOSIMCONFTYPE, ByVal confTypeSupplied As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Finish with EndGetOSInstallationRequest.
        Return Me.BeginInvoke("GetOSInstallationRequest", New Object() {sessionId, osimTargetMACAddress, confType, confTypeSupplied}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetOSInstallationRequest(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()
        ' Rethrows any fault of the call started by BeginGetOSInstallationRequest.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form; Nothing when the reply is nil.
        Return CType(results(0),OSIMProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOSInstallationRequestAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal confType As WSOSIMCONFTYPE, ByVal confTypeSupplied As Boolean)
        ' Forwards with a null userState.
        Me.GetOSInstallationRequestAsync(sessionId, osimTargetMACAddress, confType, confTypeSupplied, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOSInstallationRequestAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal confType As WSOSIMCONFTYPE, ByVal confTypeSupplied As Boolean, ByVal userState As Object)
        ' Cached once, then reused.
        If (Me.GetOSInstallationRequestOperationCompleted Is Nothing) Then
            Me.GetOSInstallationRequestOperationCompleted = AddressOf Me.OnGetOSInstallationRequestOperationCompleted
        End If
        ' Argument order matches the blocking GetOSInstallationRequest.
        Me.InvokeAsync("GetOSInstallationRequest", New Object() {sessionId, osimTargetMACAddress, confType, confTypeSupplied}, Me.GetOSInstallationRequestOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSInstallationRequestOperationCompleted(ByVal arg As Object)
        ' No handler attached means the result is dropped.
        If (Not (Me.GetOSInstallationRequestCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results go to the operation's own event-args type, which exposes the returned
            ' properties.
            RaiseEvent GetOSInstallationRequestCompleted(Me, New GetOSInstallationRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSInstallationRequestByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal osimTargetLabel As String, ByVal confType As WSOSIMCONFTYPE, ByVal confTypeSupplied As Boolean) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfInstallationRequestProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false)> OSIMProperties()
        ' Same as GetOSInstallationRequest, but the target is given by label.
        Dim results() As Object = Me.Invoke("GetOSInstallationRequestByName", New Object() {sessionId, osimTargetLabel, confType, confTypeSupplied})
        ' One-dimensional result, Nothing when the reply is nil.
        Return CType(results(0),OSIMProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetOSInstallationRequestByName(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal confType As WSOSIMCONFTYPE, ByVal confTypeSupplied As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Complete with EndGetOSInstallationRequestByName.
        Return Me.BeginInvoke("GetOSInstallationRequestByName", New Object() {sessionId, osimTargetLabel, confType, confTypeSupplied}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetOSInstallationRequestByName(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()
        ' Rethrows any failure of the pending call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast and Nothing case as above.
        Return CType(results(0),OSIMProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOSInstallationRequestByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal confType As WSOSIMCONFTYPE, ByVal confTypeSupplied As Boolean)
        ' Forwards with a null userState.
        Me.GetOSInstallationRequestByNameAsync(sessionId, osimTargetLabel, confType, confTypeSupplied, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOSInstallationRequestByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal confType As WSOSIMCONFTYPE, ByVal confTypeSupplied As Boolean, ByVal userState As Object)
        ' Cached once, then reused.
        If (Me.GetOSInstallationRequestByNameOperationCompleted Is Nothing) Then
            Me.GetOSInstallationRequestByNameOperationCompleted = AddressOf Me.OnGetOSInstallationRequestByNameOperationCompleted
        End If
        ' Argument order matches the blocking form by label.
        Me.InvokeAsync("GetOSInstallationRequestByName", New Object() {sessionId, osimTargetLabel, confType, confTypeSupplied}, Me.GetOSInstallationRequestByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSInstallationRequestByNameOperationCompleted(ByVal arg As Object)
        ' No handler attached means the result is dropped.
        If (Not (Me.GetOSInstallationRequestByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are passed on for handlers to read.
            RaiseEvent GetOSInstallationRequestByNameCompleted(Me, New GetOSInstallationRequestByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInstallationRequestList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
                ByVal osimTargetMACAddress As String) As <System.Xml.Serialization.XmlArrayItemAttribute("osimPropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("arrayOfosimInstallationRequestsProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false, NestingLevel:=1)> OSIMProperties()()
        ' Asks for every installation request of the computer with this MAC address.
        Dim results() As Object = Me.Invoke("GetInstallationRequestList", New Object() {sessionId, osimTargetMACAddress})
        ' Outer array per request, inner per property of that request; a reply listing two
        ' requests gives an outer length of 2, and a nil reply gives Nothing.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Function BeginGetInstallationRequestList(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Finish with EndGetInstallationRequestList.
        Return Me.BeginInvoke("GetInstallationRequestList", New Object() {sessionId, osimTargetMACAddress}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetInstallationRequestList(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()()
        ' Rethrows any fault before the cast below runs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same jagged cast as the blocking form.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetInstallationRequestListAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String)
        ' Forwards with a null userState.
        Me.GetInstallationRequestListAsync(sessionId, osimTargetMACAddress, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetInstallationRequestListAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal userState As Object)
        ' Cached once, then reused.
        If (Me.GetInstallationRequestListOperationCompleted Is Nothing) Then
            Me.GetInstallationRequestListOperationCompleted = AddressOf Me.OnGetInstallationRequestListOperationCompleted
        End If
        ' Session and MAC address are sent in that order.
        Me.InvokeAsync("GetInstallationRequestList", New Object() {sessionId, osimTargetMACAddress}, Me.GetInstallationRequestListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInstallationRequestListOperationCompleted(ByVal arg As Object)
        ' No handler attached means the list is dropped.
        If (Not (Me.GetInstallationRequestListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are handed to the operation's own event-args type so handlers get the jagged
            ' list.
            RaiseEvent GetInstallationRequestListCompleted(Me, New GetInstallationRequestListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
