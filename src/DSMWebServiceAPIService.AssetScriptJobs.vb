Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub GetAssetScriptJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal assetJobUid As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef assetJobId As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef assetJobIdSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef domainId As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef domainIdSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef assetJobProperties As AssetScriptJobProperties)
        ' Only sessionId and the uid are sent; the five ByRef parameters are outputs. There is
        ' no return value, so the id is at index 0 here, not at 1 as in CreateAssetScriptJob.
        Dim results() As Object = Me.Invoke("GetAssetScriptJob", New Object() {sessionId, assetJobUid})
        ' Each value is followed by its Specified flag, which tells whether that element came back
        ' in the response. The flags carry XmlIgnore, so they are not request or response elements
        ' themselves. A nil element leaves the Nullable without a value.
        assetJobId = CType(results(0),System.Nullable(Of Long))
        assetJobIdSpecified = CType(results(1),Boolean)
        ' domainId follows the same pattern. Check domainIdSpecified or HasValue before reading
        ' Value, which throws on an empty Nullable.
        domainId = CType(results(2),System.Nullable(Of Long))
        domainIdSpecified = CType(results(3),Boolean)
        ' Because the element is nullable, a nil response yields Nothing here, so callers must
        ' handle a missing properties object.
        assetJobProperties = CType(results(4),AssetScriptJobProperties)
    End Sub
    
    '''<remarks/>
    Public Function BeginGetAssetScriptJob(ByVal sessionId As String, ByVal assetJobUid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the two input values are sent. The five outputs are available only through
        ' EndGetAssetScriptJob or the completed event arguments.
        Return Me.BeginInvoke("GetAssetScriptJob", New Object() {sessionId, assetJobUid}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndGetAssetScriptJob(ByVal asyncResult As System.IAsyncResult, ByRef assetJobId As System.Nullable(Of Long), ByRef assetJobIdSpecified As Boolean, ByRef domainId As System.Nullable(Of Long), ByRef domainIdSpecified As Boolean, ByRef assetJobProperties As AssetScriptJobProperties)
        ' EndInvoke waits for the call if needed and rethrows its fault. When it throws, none of
        ' the ByRef assignments below run, so the caller's variables keep their earlier values.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same index layout as the blocking GetAssetScriptJob.
        assetJobId = CType(results(0),System.Nullable(Of Long))
        assetJobIdSpecified = CType(results(1),Boolean)
        domainId = CType(results(2),System.Nullable(Of Long))
        domainIdSpecified = CType(results(3),Boolean)
        assetJobProperties = CType(results(4),AssetScriptJobProperties)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAssetScriptJobAsync(ByVal sessionId As String, ByVal assetJobUid As String)
        ' Forwards with Nothing as userState, so the handler cannot tell overlapping calls apart.
        Me.GetAssetScriptJobAsync(sessionId, assetJobUid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAssetScriptJobAsync(ByVal sessionId As String, ByVal assetJobUid As String, ByVal userState As Object)
        ' Built once per instance on the first async call, then reused.
        If (Me.GetAssetScriptJobOperationCompleted Is Nothing) Then
            Me.GetAssetScriptJobOperationCompleted = AddressOf Me.OnGetAssetScriptJobOperationCompleted
        End If
        ' Returns at once. The outcome reaches OnGetAssetScriptJobOperationCompleted through the
        ' synchronization context captured at this call.
        Me.InvokeAsync("GetAssetScriptJob", New Object() {sessionId, assetJobUid}, Me.GetAssetScriptJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAssetScriptJobOperationCompleted(ByVal arg As Object)
        ' The whole Results array is handed to GetAssetScriptJobCompletedEventArgs, so that type
        ' must read the same five indexes as the blocking call. Nothing is raised when no handler
        ' is attached, and a failure is then lost.
        If (Not (Me.GetAssetScriptJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAssetScriptJobCompleted(Me, New GetAssetScriptJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetAssetScriptJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal assetJobUid As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal assetScriptJobProperties As AssetScriptJobProperties)
        ' jobName is always sent; the other values count only where their Supplied flag is set.
        Me.Invoke("SetAssetScriptJob", New Object() {sessionId, assetJobUid, assetScriptJobProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetAssetScriptJob(ByVal sessionId As String, ByVal assetJobUid As String, ByVal assetScriptJobProperties As AssetScriptJobProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the uid and the properties object. Nothing comes back, so EndSetAssetScriptJob is
        ' where a failure shows up.
        Return Me.BeginInvoke("SetAssetScriptJob", New Object() {sessionId, assetJobUid, assetScriptJobProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetAssetScriptJob(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the call and rethrows any fault. The result array is ignored because the
        ' operation has no outputs.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAssetScriptJobAsync(ByVal sessionId As String, ByVal assetJobUid As String, ByVal assetScriptJobProperties As AssetScriptJobProperties)
        Me.SetAssetScriptJobAsync(sessionId, assetJobUid, assetScriptJobProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAssetScriptJobAsync(ByVal sessionId As String, ByVal assetJobUid As String, ByVal assetScriptJobProperties As AssetScriptJobProperties, ByVal userState As Object)
        ' This delegate field and event are separate from those of the get path, so get and set
        ' calls in flight raise different events.
        If (Me.SetAssetScriptJobOperationCompleted Is Nothing) Then
            Me.SetAssetScriptJobOperationCompleted = AddressOf Me.OnSetAssetScriptJobOperationCompleted
        End If
        Me.InvokeAsync("SetAssetScriptJob", New Object() {sessionId, assetJobUid, assetScriptJobProperties}, Me.SetAssetScriptJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAssetScriptJobOperationCompleted(ByVal arg As Object)
        ' Only Error, Cancelled and UserState are passed on, because a set has no results.
        ' Handlers must check Error to know whether the call failed.
        If (Not (Me.SetAssetScriptJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetAssetScriptJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteAssetJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal arrayOfAssetJobIds() As String)
        ' The ids go out as "stringElements" items inside a nullable wrapper: Nothing is sent as
        ' nil, and an empty array as an empty wrapper. There is no result, so success shows only
        ' as the absence of an exception.
        Me.Invoke("DeleteAssetJobs", New Object() {sessionId, arrayOfAssetJobIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteAssetJobs(ByVal sessionId As String, ByVal arrayOfAssetJobIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult must go to EndDeleteAssetJobs, where any fault from the call is raised.
        Return Me.BeginInvoke("DeleteAssetJobs", New Object() {sessionId, arrayOfAssetJobIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteAssetJobs(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteAssetJobsAsync(ByVal sessionId As String, ByVal arrayOfAssetJobIds() As String)
        Me.DeleteAssetJobsAsync(sessionId, arrayOfAssetJobIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteAssetJobsAsync(ByVal sessionId As String, ByVal arrayOfAssetJobIds() As String, ByVal userState As Object)
        ' Built once and reused, like the delegates of the other operations.
        If (Me.DeleteAssetJobsOperationCompleted Is Nothing) Then
            Me.DeleteAssetJobsOperationCompleted = AddressOf Me.OnDeleteAssetJobsOperationCompleted
        End If
        ' Returns before the server answers. Completion arrives on the captured synchronization
        ' context.
        Me.InvokeAsync("DeleteAssetJobs", New Object() {sessionId, arrayOfAssetJobIds}, Me.DeleteAssetJobsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteAssetJobsOperationCompleted(ByVal arg As Object)
        ' Raised only when a handler is attached. The args carry no results, so Error is the only
        ' failure signal.
        If (Not (Me.DeleteAssetJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteAssetJobsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenAssetScriptJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal assetScriptJobPropertiesRequired As AssetScriptJobPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfAssetJobs As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfAssetJobsSpecified As Boolean)
        ' Handle, its flag, total, its flag: the order OpenAssetScriptJobListCompletedEventArgs
        ' reads too.
        Dim results() As Object = Me.Invoke("OpenAssetScriptJobList", New Object() {sessionId, assetScriptJobPropertiesRequired})
        ' The handle is what GetAssetScriptJobs and CloseAssetScriptJobList take as listHandle, so
        ' a listing runs this call first and then those two with the same handle. Both take a
        ' plain Long, and converting an empty Nullable to Long throws InvalidOperationException.
        ' Check OpenListHandleSpecified or HasValue before passing the handle on.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total and its flag sit at indexes 2 and 3. A nil total leaves the Nullable empty.
        totalNoOfAssetJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfAssetJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenAssetScriptJobList(ByVal sessionId As String, ByVal assetScriptJobPropertiesRequired As AssetScriptJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only sessionId and the required-properties object are sent. The handle and the total
        ' come back only through EndOpenAssetScriptJobList.
        Return Me.BeginInvoke("OpenAssetScriptJobList", New Object() {sessionId, assetScriptJobPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenAssetScriptJobList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfAssetJobs As System.Nullable(Of Long), ByRef totalNoOfAssetJobsSpecified As Boolean)
        ' Any fault is rethrown here before any output is set. The four indexes must stay in step
        ' with the blocking OpenAssetScriptJobList.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfAssetJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfAssetJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenAssetScriptJobListAsync(ByVal sessionId As String, ByVal assetScriptJobPropertiesRequired As AssetScriptJobPropertiesRequired)
        Me.OpenAssetScriptJobListAsync(sessionId, assetScriptJobPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenAssetScriptJobListAsync(ByVal sessionId As String, ByVal assetScriptJobPropertiesRequired As AssetScriptJobPropertiesRequired, ByVal userState As Object)
        ' Built on the first async call and reused after that.
        If (Me.OpenAssetScriptJobListOperationCompleted Is Nothing) Then
            Me.OpenAssetScriptJobListOperationCompleted = AddressOf Me.OnOpenAssetScriptJobListOperationCompleted
        End If
        Me.InvokeAsync("OpenAssetScriptJobList", New Object() {sessionId, assetScriptJobPropertiesRequired}, Me.OpenAssetScriptJobListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenAssetScriptJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenAssetScriptJobListCompletedEvent) Is Nothing) Then
            ' OpenAssetScriptJobListCompletedEventArgs receives the raw Results array and reads
            ' the handle and the total from the same four indexes.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenAssetScriptJobListCompleted(Me, New OpenAssetScriptJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAssetScriptJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfAssetJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetAssetScriptJobsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("getAssetScriptJobsPropertiesArray", IsNullable:=false)> GetAssetScriptJobsProperties()
        ' listHandle and noOfAssetJobs are plain Long values without IsNullable, so they are
        ' always sent as elements, unlike the nullable sessionId. The array is the return value,
        ' which is why it sits at index 0.
        Dim results() As Object = Me.Invoke("GetAssetScriptJobs", New Object() {sessionId, listHandle, noOfAssetJobs})
        ' The items are read as "getAssetScriptJobsPropertiesArray" elements inside a
        ' "GetAssetScriptJobsReturn" wrapper. A nil wrapper gives Nothing rather than an empty
        ' array, so callers must handle both.
        Return CType(results(0),GetAssetScriptJobsProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetAssetScriptJobs(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfAssetJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair this with EndGetAssetScriptJobs to get the array; errors appear there.
        Return Me.BeginInvoke("GetAssetScriptJobs", New Object() {sessionId, listHandle, noOfAssetJobs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAssetScriptJobs(ByVal asyncResult As System.IAsyncResult) As GetAssetScriptJobsProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0, as in the blocking call, because the array is the only output.
        Return CType(results(0),GetAssetScriptJobsProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAssetScriptJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfAssetJobs As Long)
        Me.GetAssetScriptJobsAsync(sessionId, listHandle, noOfAssetJobs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAssetScriptJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfAssetJobs As Long, ByVal userState As Object)
        ' Built once per instance, then reused for every later call.
        If (Me.GetAssetScriptJobsOperationCompleted Is Nothing) Then
            Me.GetAssetScriptJobsOperationCompleted = AddressOf Me.OnGetAssetScriptJobsOperationCompleted
        End If
        Me.InvokeAsync("GetAssetScriptJobs", New Object() {sessionId, listHandle, noOfAssetJobs}, Me.GetAssetScriptJobsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAssetScriptJobsOperationCompleted(ByVal arg As Object)
        ' Raised only when a handler is attached. GetAssetScriptJobsCompletedEventArgs is given
        ' the raw Results array and must read the jobs from index 0.
        If (Not (Me.GetAssetScriptJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAssetScriptJobsCompleted(Me, New GetAssetScriptJobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseAssetScriptJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Sends the handle obtained from OpenAssetScriptJobList. With no result, an exception from
        ' a fault is the only failure signal.
        Me.Invoke("CloseAssetScriptJobList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseAssetScriptJobList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult must go to EndCloseAssetScriptJobList, where any error from the call is
        ' raised.
        Return Me.BeginInvoke("CloseAssetScriptJobList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseAssetScriptJobList(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the call and rethrows any fault. The empty result array is discarded.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseAssetScriptJobListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseAssetScriptJobListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseAssetScriptJobListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Built once per instance on the first async close.
        If (Me.CloseAssetScriptJobListOperationCompleted Is Nothing) Then
            Me.CloseAssetScriptJobListOperationCompleted = AddressOf Me.OnCloseAssetScriptJobListOperationCompleted
        End If
        Me.InvokeAsync("CloseAssetScriptJobList", New Object() {sessionId, listHandle}, Me.CloseAssetScriptJobListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseAssetScriptJobListOperationCompleted(ByVal arg As Object)
        ' As with the other operations that return nothing, only Error, Cancelled and UserState
        ' reach the handler, and only when one is attached.
        If (Not (Me.CloseAssetScriptJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CloseAssetScriptJobListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
