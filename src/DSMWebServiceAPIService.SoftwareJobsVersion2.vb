' Client-side SOAP operations that create, read and update software jobs and job containers, added
' to the partial web service client class. Each remote operation comes in four shapes, and all of
' them pass through the inherited SoapHttpClientProtocol plumbing: a blocking call through Invoke,
' a Begin/End pair through BeginInvoke and EndInvoke, and two event-based Async overloads through
' InvokeAsync. On the event-based path, each operation creates one completion callback on first
' use and keeps it; that callback turns the framework's InvokeCompletedEventArgs into the
' operation's own event arguments and raises its event only when a handler is attached. Operation
' names are passed as strings and must match the method names, because the base class finds each
' method's SOAP attributes by that name.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateInsta"& _ 
        "llSoftwareJobInSoftwarePolicyResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateInstallSoftwareJobInSoftwarePolicy2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createInstallSoftwareJobOrderPolicyProperties As CreateInstallSoftwareJobOrderPolicyProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String) As <System.Xml.Serialization.XmlElementAttribute("softwareJobId", IsNullable:=true)> String
        ' Invoke writes the four values as child elements of a wrapped request element in the
        ' request namespace, posts them, and blocks until the reply is read. A SOAP fault from the
        ' server comes back here as an exception, not as a result. The array order must follow
        ' this method's parameter order, because the serializer pairs values with the attributed
        ' parameters by position.
        Dim results() As Object = Me.Invoke("CreateInstallSoftwareJobInSoftwarePolicy2", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderPolicyProperties, softwarePolicyId})
        ' Slot 0 holds the return value, the job id. The response element is nillable, so a nil
        ' reply gives Nothing here rather than a string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateInstallSoftwareJobInSoftwarePolicy2(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderPolicyProperties As CreateInstallSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The name string makes the base class read the
        ' SOAP attributes from the synchronous method, which is why this method has none of its
        ' own. Callback and asyncState are passed through unchanged.
        Return Me.BeginInvoke("CreateInstallSoftwareJobInSoftwarePolicy2", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderPolicyProperties, softwarePolicyId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateInstallSoftwareJobInSoftwarePolicy2(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits if the call is still running and rethrows any error from the exchange.
        ' Every Begin call therefore needs a matching End call with its IAsyncResult, or failures
        ' go unseen.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The result is unwrapped the same way as in the blocking call: the job id is in slot 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicy2Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderPolicyProperties As CreateInstallSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String)
        ' Passing Nothing as userState means a caller that starts several of these calls cannot
        ' tell their completions apart in the event handler.
        Me.CreateInstallSoftwareJobInSoftwarePolicy2Async(sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderPolicyProperties, softwarePolicyId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateInstallSoftwareJobInSoftwarePolicy2Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal createInstallSoftwareJobOrderPolicyProperties As CreateInstallSoftwareJobOrderPolicyProperties, ByVal softwarePolicyId As String, ByVal userState As Object)
        ' The completion delegate is built once and then kept in the field, so later calls for
        ' this operation reuse the same callback instead of creating a new one.
        If (Me.CreateInstallSoftwareJobInSoftwarePolicy2OperationCompleted Is Nothing) Then
            Me.CreateInstallSoftwareJobInSoftwarePolicy2OperationCompleted = AddressOf Me.OnCreateInstallSoftwareJobInSoftwarePolicy2OperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange ends, the cached callback is posted to
        ' the synchronization context that was current when the call started, such as the UI
        ' thread of a forms application.
        Me.InvokeAsync("CreateInstallSoftwareJobInSoftwarePolicy2", New Object() {sessionId, softwarePackageProcedureId, createInstallSoftwareJobOrderPolicyProperties, softwarePolicyId}, Me.CreateInstallSoftwareJobInSoftwarePolicy2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the framework's general completion data into this operation's typed event. If no
    ''' handler is subscribed it does nothing, so the result of an unobserved call is dropped.
    ''' </summary>
    Private Sub OnCreateInstallSoftwareJobInSoftwarePolicy2OperationCompleted(ByVal arg As Object)
        ' CreateInstallSoftwareJobInSoftwarePolicy2CompletedEvent is the hidden delegate field
        ' Visual Basic creates for the event. Testing it for Nothing avoids building event
        ' arguments that no one would read.
        If (Not (Me.CreateInstallSoftwareJobInSoftwarePolicy2CompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs typed as Object, so the
            ' cast restores the framework type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error holds any exception from the exchange. UserState is the object given to the
            ' Async overload, which lets a handler match each completion to the call that started
            ' it.
            RaiseEvent CreateInstallSoftwareJobInSoftwarePolicy2Completed(Me, New CreateInstallSoftwareJobInSoftwarePolicy2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSo"& _ 
        "ftwareJobResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwareJob2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwareJobProperties2 As SetSoftwareJobProperties2)
        ' This update operation returns nothing, so Invoke's result array is ignored and success
        ' shows only as the absence of an exception.
        Me.Invoke("SetSoftwareJob2", New Object() {sessionId, softwareJobId, setSoftwareJobProperties2})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwareJob2(ByVal sessionId As String, ByVal softwareJobId As String, ByVal setSoftwareJobProperties2 As SetSoftwareJobProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' As with the other Begin methods, the operation name links this request to the attributes
        ' declared on SetSoftwareJob2.
        Return Me.BeginInvoke("SetSoftwareJob2", New Object() {sessionId, softwareJobId, setSoftwareJobProperties2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwareJob2(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke only waits and rethrows here; there is no result to unwrap because the
        ' operation returns nothing.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJob2Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal setSoftwareJobProperties2 As SetSoftwareJobProperties2)
        ' The overload without user state forwards Nothing, so completions of overlapping calls
        ' look the same to a handler.
        Me.SetSoftwareJob2Async(sessionId, softwareJobId, setSoftwareJobProperties2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJob2Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal setSoftwareJobProperties2 As SetSoftwareJobProperties2, ByVal userState As Object)
        ' The completion callback for SetSoftwareJob2 is created on first use and reused by every
        ' later asynchronous call.
        If (Me.SetSoftwareJob2OperationCompleted Is Nothing) Then
            Me.SetSoftwareJob2OperationCompleted = AddressOf Me.OnSetSoftwareJob2OperationCompleted
        End If
        ' The same three values and the same order as the blocking call are sent; only the
        ' completion path is different.
        Me.InvokeAsync("SetSoftwareJob2", New Object() {sessionId, softwareJobId, setSoftwareJobProperties2}, Me.SetSoftwareJob2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This callback is the only place SetSoftwareJob2Completed is raised, and it does so only when
    ''' someone is listening.
    ''' </summary>
    Private Sub OnSetSoftwareJob2OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwareJob2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no result to carry, the plain AsyncCompletedEventArgs is used, holding just the
            ' error, the cancellation flag and the user state.
            RaiseEvent SetSoftwareJob2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSo"& _ 
        "ftwareJobResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJob2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("softwareJobProperties2", IsNullable:=true)> SoftwareJobProperties2
        ' The id and the requested-properties object are sent in declaration order inside the
        ' wrapped request element.
        Dim results() As Object = Me.Invoke("GetSoftwareJob2", New Object() {sessionId, softwareJobId, softwareJobPropertiesRequired})
        ' The softwareJobProperties2 reply element is deserialized into a SoftwareJobProperties2
        ' object in slot 0. A nil element gives Nothing, so callers must check for it before
        ' reading properties.
        Return CType(results(0),SoftwareJobProperties2)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJob2(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of GetSoftwareJob2; the result is read later through
        ' EndGetSoftwareJob2.
        Return Me.BeginInvoke("GetSoftwareJob2", New Object() {sessionId, softwareJobId, softwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJob2(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties2
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The deserialized SoftwareJobProperties2 in slot 0 is returned, or Nothing if the server
        ' sent a nil element.
        Return CType(results(0),SoftwareJobProperties2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJob2Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired)
        ' Forwards to the four-argument overload with no user state.
        Me.GetSoftwareJob2Async(sessionId, softwareJobId, softwareJobPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJob2Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal userState As Object)
        ' The callback for GetSoftwareJob2 is cached on the first asynchronous call.
        If (Me.GetSoftwareJob2OperationCompleted Is Nothing) Then
            Me.GetSoftwareJob2OperationCompleted = AddressOf Me.OnGetSoftwareJob2OperationCompleted
        End If
        ' The completion, including any fault, arrives later through
        ' OnGetSoftwareJob2OperationCompleted, not as an exception from this call.
        Me.InvokeAsync("GetSoftwareJob2", New Object() {sessionId, softwareJobId, softwareJobPropertiesRequired}, Me.GetSoftwareJob2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwareJob2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJob2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed to GetSoftwareJob2CompletedEventArgs, which is
            ' left to pick out the typed result.
            RaiseEvent GetSoftwareJob2Completed(Me, New GetSoftwareJob2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSo"& _ 
        "ftwareJobsResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobs2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwareJobProperties2", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobProperties2", IsNullable:=true)> SoftwareJobProperties2()
        ' listHandle and noOfSoftwareJobs are Long values without a nullable attribute, so they
        ' are written as plain numeric elements; a zero is sent as 0, not left out.
        Dim results() As Object = Me.Invoke("GetSoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobs})
        ' The reply is an arrayOfSoftwareJobProperties2 wrapper of softwareJobProperties2 items. A
        ' nil wrapper gives Nothing, while an empty wrapper gives a zero-length array, so callers
        ' must handle both. Items themselves are not nillable.
        Return CType(results(0),SoftwareJobProperties2())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobs2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Long arguments are boxed into the Object array the same way as in the blocking call.
        Return Me.BeginInvoke("GetSoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobs2(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The array is unwrapped the same way as in GetSoftwareJobs2: Nothing for a nil reply,
        ' otherwise an array that may be empty.
        Return CType(results(0),SoftwareJobProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long)
        ' Overload without user state, forwarding Nothing.
        Me.GetSoftwareJobs2Async(sessionId, listHandle, noOfSoftwareJobs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal userState As Object)
        ' The callback for GetSoftwareJobs2 is created once and then reused.
        If (Me.GetSoftwareJobs2OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobs2OperationCompleted = AddressOf Me.OnGetSoftwareJobs2OperationCompleted
        End If
        ' For a paged listing, overlapping calls are told apart only by userState, so passing a
        ' distinct object per call keeps the pages from getting mixed up in the handler.
        Me.InvokeAsync("GetSoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobs}, Me.GetSoftwareJobs2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwareJobs2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobs2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array goes into GetSoftwareJobs2CompletedEventArgs; Error is set
            ' instead when the exchange failed.
            RaiseEvent GetSoftwareJobs2Completed(Me, New GetSoftwareJobs2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSo"& _ 
        "ftwareJobContainerSoftwareJobsResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainerSoftwareJobs2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobProperties2", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobProperties2", IsNullable:=false)> SoftwareJobProperties2()
        ' The wire shape is the same as GetSoftwareJobs2; the XmlArray and XmlArrayItem attributes
        ' are just listed in the other order, which does not change serialization. Only the
        ' operation and response element names differ.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainerSoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobs})
        ' Slot 0 holds the deserialized array, or Nothing for a nil reply.
        Return CType(results(0),SoftwareJobProperties2())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobContainerSoftwareJobs2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetSoftwareJobContainerSoftwareJobs2 without blocking; the array comes back
        ' through the matching End method.
        Return Me.BeginInvoke("GetSoftwareJobContainerSoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobContainerSoftwareJobs2(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any error from the exchange is rethrown by EndInvoke before this cast is reached.
        Return CType(results(0),SoftwareJobProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainerSoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long)
        ' Forwards to the overload that takes user state, passing Nothing.
        Me.GetSoftwareJobContainerSoftwareJobs2Async(sessionId, listHandle, noOfSoftwareJobs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainerSoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal userState As Object)
        ' The callback for GetSoftwareJobContainerSoftwareJobs2 is cached in its own field,
        ' separate from those of the other operations.
        If (Me.GetSoftwareJobContainerSoftwareJobs2OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainerSoftwareJobs2OperationCompleted = AddressOf Me.OnGetSoftwareJobContainerSoftwareJobs2OperationCompleted
        End If
        ' Returns at once; the result is delivered only through the
        ' GetSoftwareJobContainerSoftwareJobs2Completed event.
        Me.InvokeAsync("GetSoftwareJobContainerSoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobs}, Me.GetSoftwareJobContainerSoftwareJobs2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwareJobContainerSoftwareJobs2OperationCompleted(ByVal arg As Object)
        ' Testing the event's hidden delegate field skips the work when no handler is attached.
        If (Not (Me.GetSoftwareJobContainerSoftwareJobs2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific
            ' arguments for the handler.
            RaiseEvent GetSoftwareJobContainerSoftwareJobs2Completed(Me, New GetSoftwareJobContainerSoftwareJobs2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSo"& _ 
        "ftwarePolicySoftwareJobsResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicySoftwareJobs2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwareJobProperties2", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobProperties2", IsNullable:=true)> SoftwareJobProperties2()
        ' Same parameter list as the other listing operations: a session id followed by two Long
        ' values in this order.
        Dim results() As Object = Me.Invoke("GetSoftwarePolicySoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobs})
        ' The nil-versus-empty rule for the returned array applies here as well.
        Return CType(results(0),SoftwareJobProperties2())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePolicySoftwareJobs2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of GetSoftwarePolicySoftwareJobs2; the SOAP attributes are taken from
        ' the synchronous method through the name string.
        Return Me.BeginInvoke("GetSoftwarePolicySoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePolicySoftwareJobs2(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the job array from slot 0 after EndInvoke has rethrown any failure.
        Return CType(results(0),SoftwareJobProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicySoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long)
        ' Forwards with no user state.
        Me.GetSoftwarePolicySoftwareJobs2Async(sessionId, listHandle, noOfSoftwareJobs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicySoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal userState As Object)
        ' The callback for GetSoftwarePolicySoftwareJobs2 is created on first use.
        If (Me.GetSoftwarePolicySoftwareJobs2OperationCompleted Is Nothing) Then
            Me.GetSoftwarePolicySoftwareJobs2OperationCompleted = AddressOf Me.OnGetSoftwarePolicySoftwareJobs2OperationCompleted
        End If
        ' Any failure is reported through the completed event's Error, not thrown from here.
        Me.InvokeAsync("GetSoftwarePolicySoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobs}, Me.GetSoftwarePolicySoftwareJobs2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePolicySoftwareJobs2OperationCompleted(ByVal arg As Object)
        ' No handler means no event arguments are built and the result is dropped.
        If (Not (Me.GetSoftwarePolicySoftwareJobs2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetSoftwarePolicySoftwareJobs2Completed with the typed arguments built from
            ' the framework's completion data.
            RaiseEvent GetSoftwarePolicySoftwareJobs2Completed(Me, New GetSoftwarePolicySoftwareJobs2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="Create"& _ 
        "SoftwareJobContainerResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwareJobContainer2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarejobContainer2 As CreateSoftwareJobContainerProperties2) As <System.Xml.Serialization.XmlElementAttribute("softwareJobContainerId", IsNullable:=true)> String
        ' Sends the session id and the container description; the server's reply carries the new
        ' container id in the softwareJobContainerId element.
        Dim results() As Object = Me.Invoke("CreateSoftwareJobContainer2", New Object() {sessionId, softwarejobContainer2})
        ' Slot 0 is the new container id, or Nothing if the response element was nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwareJobContainer2(ByVal sessionId As String, ByVal softwarejobContainer2 As CreateSoftwareJobContainerProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of CreateSoftwareJobContainer2 with two request values.
        Return Me.BeginInvoke("CreateSoftwareJobContainer2", New Object() {sessionId, softwarejobContainer2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwareJobContainer2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the container id once EndInvoke has completed without an exception.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwareJobContainer2Async(ByVal sessionId As String, ByVal softwarejobContainer2 As CreateSoftwareJobContainerProperties2)
        ' Forwards to the overload with user state, passing Nothing.
        Me.CreateSoftwareJobContainer2Async(sessionId, softwarejobContainer2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwareJobContainer2Async(ByVal sessionId As String, ByVal softwarejobContainer2 As CreateSoftwareJobContainerProperties2, ByVal userState As Object)
        ' The callback for CreateSoftwareJobContainer2 is created once and kept.
        If (Me.CreateSoftwareJobContainer2OperationCompleted Is Nothing) Then
            Me.CreateSoftwareJobContainer2OperationCompleted = AddressOf Me.OnCreateSoftwareJobContainer2OperationCompleted
        End If
        ' The new id reaches the caller only through CreateSoftwareJobContainer2Completed.
        Me.InvokeAsync("CreateSoftwareJobContainer2", New Object() {sessionId, softwarejobContainer2}, Me.CreateSoftwareJobContainer2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwareJobContainer2OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwareJobContainer2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The created id is inside Results, which
            ' CreateSoftwareJobContainer2CompletedEventArgs receives whole.
            RaiseEvent CreateSoftwareJobContainer2Completed(Me, New CreateSoftwareJobContainer2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSo"& _ 
        "ftwareJobContainerResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwareJobContainer2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainer2 As SetSoftwareJobContainerProperties2)
        ' Updates an existing container named by softwareJobContainerId. As with SetSoftwareJob2,
        ' nothing is returned and a failure shows only as an exception.
        Me.Invoke("SetSoftwareJobContainer2", New Object() {sessionId, softwareJobContainerId, softwareJobContainer2})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwareJobContainer2(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainer2 As SetSoftwareJobContainerProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the container update without blocking; the three values keep the parameter order
        ' of SetSoftwareJobContainer2.
        Return Me.BeginInvoke("SetSoftwareJobContainer2", New Object() {sessionId, softwareJobContainerId, softwareJobContainer2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwareJobContainer2(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the update and rethrows any error; there is no result to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJobContainer2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainer2 As SetSoftwareJobContainerProperties2)
        ' Forwards with no user state.
        Me.SetSoftwareJobContainer2Async(sessionId, softwareJobContainerId, softwareJobContainer2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJobContainer2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainer2 As SetSoftwareJobContainerProperties2, ByVal userState As Object)
        ' The callback for SetSoftwareJobContainer2 is created on first use and reused afterwards.
        If (Me.SetSoftwareJobContainer2OperationCompleted Is Nothing) Then
            Me.SetSoftwareJobContainer2OperationCompleted = AddressOf Me.OnSetSoftwareJobContainer2OperationCompleted
        End If
        ' Returns at once; success or failure is reported through
        ' SetSoftwareJobContainer2Completed.
        Me.InvokeAsync("SetSoftwareJobContainer2", New Object() {sessionId, softwareJobContainerId, softwareJobContainer2}, Me.SetSoftwareJobContainer2OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwareJobContainer2OperationCompleted(ByVal arg As Object)
        ' No subscribers means the completion is ignored.
        If (Not (Me.SetSoftwareJobContainer2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like SetSoftwareJob2, this update has no result, so the plain
            ' AsyncCompletedEventArgs carries only the error, the cancellation flag and the user
            ' state.
            RaiseEvent SetSoftwareJobContainer2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
