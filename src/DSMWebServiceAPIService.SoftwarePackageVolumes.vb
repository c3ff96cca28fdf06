' Client-side SOAP calls over the SoapHttpClientProtocol base. They create, fetch, list and delete
' software package volumes, and read batches of unit software installation jobs. Each operation is
' offered several ways: a blocking call through Invoke, a Begin/End pair through BeginInvoke and
' EndInvoke, and XxxAsync overloads that go through InvokeAsync and report back by event. For the
' event route, the Async overload stores a callback delegate in a field on first use, the base
' class calls that callback when the reply is in, and the callback repackages the outcome as event
' arguments. Paged reads use a long list handle that get and close calls take as listHandle. The
' request methods use document/literal wrapped style with an empty SOAPAction.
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
    ''' Completion callback for the event-based OpenUnitUnitSoftwareInstallationJobList call. The
    ''' base class hands over its InvokeCompletedEventArgs typed as Object, which is why the cast
    ''' below is needed.
    ''' </summary>
    Private Sub OnOpenUnitUnitSoftwareInstallationJobListOperationCompleted(ByVal arg As Object)
        ' OpenUnitUnitSoftwareInstallationJobListCompletedEvent is the delegate field VB keeps
        ' behind the event. It is Nothing when no handler is attached, and then the reply,
        ' including any error, is dropped without notice.
        If (Not (Me.OpenUnitUnitSoftwareInstallationJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so a handler must
            ' check Error and Cancelled before trusting results, and can match the reply to its
            ' request by UserState.
            RaiseEvent OpenUnitUnitSoftwareInstallationJobListCompleted(Me, New OpenUnitUnitSoftwareInstallationJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitUnitSoftwareInstallationJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareInstallationJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitUnitSoftwareInstallationJobsReturn", IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobPropertiesArray", IsNullable:=false)> UnitSoftwareJobProperties()
        ' Blocks until the reply has been read. Invoke returns an Object array with the return
        ' value at index 0, and a SOAP fault or transport failure is thrown here rather than
        ' returned.
        Dim results() As Object = Me.Invoke("GetUnitUnitSoftwareInstallationJobs", New Object() {sessionId, listHandle, noOfUnitSoftwareInstallationJobs})
        ' The return array is declared nillable, so this can be Nothing instead of an empty array.
        ' Its items are declared non-nillable.
        Return CType(results(0),UnitSoftwareJobProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitUnitSoftwareInstallationJobs(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareInstallationJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking. The IAsyncResult must later go to
        ' EndGetUnitUnitSoftwareInstallationJobs, and callback, if not Nothing, runs once the
        ' reply is in.
        Return Me.BeginInvoke("GetUnitUnitSoftwareInstallationJobs", New Object() {sessionId, listHandle, noOfUnitSoftwareInstallationJobs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitUnitSoftwareInstallationJobs(ByVal asyncResult As System.IAsyncResult) As UnitSoftwareJobProperties()
        ' EndInvoke waits if the call is still running and rethrows any failure from it, so errors
        ' from the Begin call surface here, not at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UnitSoftwareJobProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitUnitSoftwareInstallationJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareInstallationJobs As Long)
        ' Passes Nothing as user state. Use the four-argument overload to tag the call, for
        ' example to tell concurrent replies apart or to cancel it through the base class
        ' CancelAsync.
        Me.GetUnitUnitSoftwareInstallationJobsAsync(sessionId, listHandle, noOfUnitSoftwareInstallationJobs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitUnitSoftwareInstallationJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareInstallationJobs As Long, ByVal userState As Object)
        ' The delegate is built on first use and kept in the field, so later calls of this
        ' operation reuse one instance.
        If (Me.GetUnitUnitSoftwareInstallationJobsOperationCompleted Is Nothing) Then
            Me.GetUnitUnitSoftwareInstallationJobsOperationCompleted = AddressOf Me.OnGetUnitUnitSoftwareInstallationJobsOperationCompleted
        End If
        ' Returns at once. The base class sends the request in the background and later calls
        ' OnGetUnitUnitSoftwareInstallationJobsOperationCompleted with the outcome, posted through
        ' the synchronization context captured for the call.
        Me.InvokeAsync("GetUnitUnitSoftwareInstallationJobs", New Object() {sessionId, listHandle, noOfUnitSoftwareInstallationJobs}, Me.GetUnitUnitSoftwareInstallationJobsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitUnitSoftwareInstallationJobsOperationCompleted(ByVal arg As Object)
        ' With no subscriber, nothing is raised and the fetched jobs are discarded.
        If (Not (Me.GetUnitUnitSoftwareInstallationJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' For example, a call made with userState "batch2" reaches the handler with Results
            ' holding the reply array at index 0 and UserState still "batch2".
            RaiseEvent GetUnitUnitSoftwareInstallationJobsCompleted(Me, New GetUnitUnitSoftwareInstallationJobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitUnitSoftwareInstallationJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The operation has no return element, so the array from Invoke is ignored; a fault from
        ' the service still throws here.
        Me.Invoke("CloseUnitUnitSoftwareInstallationJobList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitUnitSoftwareInstallationJobList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the close; pair it with EndCloseUnitUnitSoftwareInstallationJobList to
        ' learn whether it failed.
        Return Me.BeginInvoke("CloseUnitUnitSoftwareInstallationJobList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitUnitSoftwareInstallationJobList(ByVal asyncResult As System.IAsyncResult)
        ' Called only to wait for completion and rethrow any error, since there is no result to
        ' hand back.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitUnitSoftwareInstallationJobListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Delegates with Nothing as user state, like the other two-argument Async overloads.
        Me.CloseUnitUnitSoftwareInstallationJobListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitUnitSoftwareInstallationJobListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseUnitUnitSoftwareInstallationJobListOperationCompleted Is Nothing) Then
            Me.CloseUnitUnitSoftwareInstallationJobListOperationCompleted = AddressOf Me.OnCloseUnitUnitSoftwareInstallationJobListOperationCompleted
        End If
        ' Arguments follow the order of the operation's wrapper element: sessionId first, then
        ' listHandle.
        Me.InvokeAsync("CloseUnitUnitSoftwareInstallationJobList", New Object() {sessionId, listHandle}, Me.CloseUnitUnitSoftwareInstallationJobListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitUnitSoftwareInstallationJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseUnitUnitSoftwareInstallationJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no result to carry, plain AsyncCompletedEventArgs is used. A handler can tell
            ' success only from Error being Nothing and Cancelled being False.
            RaiseEvent CloseUnitUnitSoftwareInstallationJobListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackageVolume(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSoftwarePackageVolumeProperties As CreateSoftwarePackageVolumeProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateSoftwarePackageVolumeReturn", IsNullable:=true)> String
        ' Both inputs are nillable elements, so Nothing is sent as an explicit nil element rather
        ' than being left out of the request.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackageVolume", New Object() {sessionId, createSoftwarePackageVolumeProperties})
        ' The CreateSoftwarePackageVolumeReturn element arrives as the String at index 0, or
        ' Nothing if the service sends it nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwarePackageVolume(ByVal sessionId As String, ByVal createSoftwarePackageVolumeProperties As CreateSoftwarePackageVolumeProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same request as CreateSoftwarePackageVolume; the string result is only available through
        ' EndCreateSoftwarePackageVolume.
        Return Me.BeginInvoke("CreateSoftwarePackageVolume", New Object() {sessionId, createSoftwarePackageVolumeProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwarePackageVolume(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke rethrows any failure of the call before the cast is reached.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal createSoftwarePackageVolumeProperties As CreateSoftwarePackageVolumeProperties)
        Me.CreateSoftwarePackageVolumeAsync(sessionId, createSoftwarePackageVolumeProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal createSoftwarePackageVolumeProperties As CreateSoftwarePackageVolumeProperties, ByVal userState As Object)
        If (Me.CreateSoftwarePackageVolumeOperationCompleted Is Nothing) Then
            ' Lazy setup of the completion delegate, shared by every later
            ' CreateSoftwarePackageVolumeAsync call on this instance.
            Me.CreateSoftwarePackageVolumeOperationCompleted = AddressOf Me.OnCreateSoftwarePackageVolumeOperationCompleted
        End If
        Me.InvokeAsync("CreateSoftwarePackageVolume", New Object() {sessionId, createSoftwarePackageVolumeProperties}, Me.CreateSoftwarePackageVolumeOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwarePackageVolumeOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePackageVolumeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed on as-is; a nil return inside it is not treated as
            ' an error at this point.
            RaiseEvent CreateSoftwarePackageVolumeCompleted(Me, New CreateSoftwarePackageVolumeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePackageVolumes(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageVolumeIds() As String)
        ' Each id is sent as one stringElements item inside the softwarePackageVolumeIds element.
        ' An empty array sends an empty list, and Nothing sends a nil element.
        Me.Invoke("DeleteSoftwarePackageVolumes", New Object() {sessionId, softwarePackageVolumeIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteSoftwarePackageVolumes(ByVal sessionId As String, ByVal softwarePackageVolumeIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteSoftwarePackageVolumes", New Object() {sessionId, softwarePackageVolumeIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteSoftwarePackageVolumes(ByVal asyncResult As System.IAsyncResult)
        ' No result; this only waits and rethrows a failure of the delete.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePackageVolumesAsync(ByVal sessionId As String, ByVal softwarePackageVolumeIds() As String)
        Me.DeleteSoftwarePackageVolumesAsync(sessionId, softwarePackageVolumeIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePackageVolumesAsync(ByVal sessionId As String, ByVal softwarePackageVolumeIds() As String, ByVal userState As Object)
        If (Me.DeleteSoftwarePackageVolumesOperationCompleted Is Nothing) Then
            Me.DeleteSoftwarePackageVolumesOperationCompleted = AddressOf Me.OnDeleteSoftwarePackageVolumesOperationCompleted
        End If
        ' The ids array is handed to the base class by reference, so the caller should leave it
        ' unchanged until the completion event fires.
        Me.InvokeAsync("DeleteSoftwarePackageVolumes", New Object() {sessionId, softwarePackageVolumeIds}, Me.DeleteSoftwarePackageVolumesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwarePackageVolumesOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwarePackageVolumesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like the other result-less operations, success is signalled only by Error being
            ' Nothing.
            RaiseEvent DeleteSoftwarePackageVolumesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageVolumeList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumePropertiesRequired As SoftwarePackageVolumePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageVolumes As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageVolumesSpecified As Boolean)
        ' Only the three inputs are sent. The ByRef parameters are outputs filled from the reply,
        ' so values the caller puts in them beforehand are ignored.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageVolumeList", New Object() {sessionId, softwarePackageId, softwarePackageVolumePropertiesRequired})
        ' Reply outputs come back in the declaration order of the ByRef parameters: the handle at
        ' index 0, its flag at 1, the total at 2 and its flag at 3.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Under the XmlSerializer Specified convention, each flag tells whether its value was
        ' present in the reply. Check the flag and HasValue before using the handle or count.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' For example, a reply holding a handle and a total of 120 sets
        ' totalNoOfSoftwarePackageVolumes to 120 with its flag True. If the total element is
        ' absent, the value is Nothing and the flag False.
        totalNoOfSoftwarePackageVolumes = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageVolumesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwarePackageVolumeList(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageVolumePropertiesRequired As SoftwarePackageVolumePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes only the inputs; the four outputs are delivered through
        ' EndOpenSoftwarePackageVolumeList.
        Return Me.BeginInvoke("OpenSoftwarePackageVolumeList", New Object() {sessionId, softwarePackageId, softwarePackageVolumePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwarePackageVolumeList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackageVolumes As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackageVolumesSpecified As Boolean)
        ' Unpacks the same four-slot array as the blocking call, so both must change together if
        ' the reply shape changes.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageVolumes = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageVolumesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePackageVolumeListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageVolumePropertiesRequired As SoftwarePackageVolumePropertiesRequired)
        Me.OpenSoftwarePackageVolumeListAsync(sessionId, softwarePackageId, softwarePackageVolumePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePackageVolumeListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageVolumePropertiesRequired As SoftwarePackageVolumePropertiesRequired, ByVal userState As Object)
        If (Me.OpenSoftwarePackageVolumeListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageVolumeListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageVolumeListOperationCompleted
        End If
        Me.InvokeAsync("OpenSoftwarePackageVolumeList", New Object() {sessionId, softwarePackageId, softwarePackageVolumePropertiesRequired}, Me.OpenSoftwarePackageVolumeListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwarePackageVolumeListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwarePackageVolumeListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler gets the raw four-slot Results array wrapped in
            ' OpenSoftwarePackageVolumeListCompletedEventArgs.
            RaiseEvent OpenSoftwarePackageVolumeListCompleted(Me, New OpenSoftwarePackageVolumeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageVolumes(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageVolumes As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageVolumesReturn", IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageVolumePropertiesArray", IsNullable:=false)> SoftwarePackageVolumeProperties()
        ' listHandle and noOfSoftwarePackageVolumes are plain Long values, so they are always sent
        ' and can never be nil, unlike sessionId.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageVolumes", New Object() {sessionId, listHandle, noOfSoftwarePackageVolumes})
        ' May be Nothing when the service returns a nil array.
        Return CType(results(0),SoftwarePackageVolumeProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageVolumes(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageVolumes As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageVolumes", New Object() {sessionId, listHandle, noOfSoftwarePackageVolumes}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageVolumes(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageVolumeProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows errors, so a failed fetch never reaches this cast.
        Return CType(results(0),SoftwarePackageVolumeProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageVolumesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageVolumes As Long)
        Me.GetSoftwarePackageVolumesAsync(sessionId, listHandle, noOfSoftwarePackageVolumes, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageVolumesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageVolumes As Long, ByVal userState As Object)
        If (Me.GetSoftwarePackageVolumesOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageVolumesOperationCompleted = AddressOf Me.OnGetSoftwarePackageVolumesOperationCompleted
        End If
        ' Several fetches may be in flight at once; give each its own userState so the handler can
        ' tell the batches apart.
        Me.InvokeAsync("GetSoftwarePackageVolumes", New Object() {sessionId, listHandle, noOfSoftwarePackageVolumes}, Me.GetSoftwarePackageVolumesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageVolumesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageVolumesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No handler means the fetched volumes are silently lost.
            RaiseEvent GetSoftwarePackageVolumesCompleted(Me, New GetSoftwarePackageVolumesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageVolumeList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The return value of Invoke is ignored because the close returns nothing; faults still
        ' throw.
        Me.Invoke("CloseSoftwarePackageVolumeList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSoftwarePackageVolumeList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePackageVolumeList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSoftwarePackageVolumeList(ByVal asyncResult As System.IAsyncResult)
        ' Waits for completion and rethrows any failure from the close.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePackageVolumeListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePackageVolumeListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePackageVolumeListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePackageVolumeListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageVolumeListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageVolumeListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwarePackageVolumeList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageVolumeListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePackageVolumeListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageVolumeListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers learn only of Error, Cancelled and UserState here, as the close yields no
            ' data.
            RaiseEvent CloseSoftwarePackageVolumeListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageVolume(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumeId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumePropertiesRequired As SoftwarePackageVolumePropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageVolumeReturn", IsNullable:=true)> SoftwarePackageVolumeProperties
        ' Fetches one volume by its id string, sending softwarePackageVolumePropertiesRequired
        ' alongside; all three inputs are nillable elements.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageVolume", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumePropertiesRequired})
        ' The single GetSoftwarePackageVolumeReturn element, or Nothing when the service replies
        ' with nil.
        Return CType(results(0),SoftwarePackageVolumeProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageVolume(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumePropertiesRequired As SoftwarePackageVolumePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The result is read later through EndGetSoftwarePackageVolume with this IAsyncResult.
        Return Me.BeginInvoke("GetSoftwarePackageVolume", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageVolume(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageVolumeProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form, applied after EndInvoke has rethrown any failure.
        Return CType(results(0),SoftwarePackageVolumeProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumePropertiesRequired As SoftwarePackageVolumePropertiesRequired)
        Me.GetSoftwarePackageVolumeAsync(sessionId, softwarePackageVolumeId, softwarePackageVolumePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumePropertiesRequired As SoftwarePackageVolumePropertiesRequired, ByVal userState As Object)
        If (Me.GetSoftwarePackageVolumeOperationCompleted Is Nothing) Then
            ' As with the other operations, the completion delegate is created once and then
            ' reused.
            Me.GetSoftwarePackageVolumeOperationCompleted = AddressOf Me.OnGetSoftwarePackageVolumeOperationCompleted
        End If
        ' Completion is routed to OnGetSoftwarePackageVolumeOperationCompleted, which the base
        ' class calls when the reply or an error arrives.
        Me.InvokeAsync("GetSoftwarePackageVolume", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumePropertiesRequired}, Me.GetSoftwarePackageVolumeOperationCompleted, userState)
    End Sub
End Class
