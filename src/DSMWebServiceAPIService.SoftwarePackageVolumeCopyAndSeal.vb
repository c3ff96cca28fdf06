Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SealSoftwarePackages(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageIds() As String)
        ' The same wire shape as SealSoftwarePolicies: the session, then the ids as
        ' "stringElements" items.
        Me.Invoke("SealSoftwarePackages", New Object() {sessionId, softwarePackageIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginSealSoftwarePackages(ByVal sessionId As String, ByVal softwarePackageIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The framework finds this name string's method, SealSoftwarePackages, and takes the
        ' "stringElements" item name and nullable array layout from its attributes. The
        ' asynchronous forms therefore send the same XML as the synchronous one, as long as the
        ' string matches that method's name.
        Return Me.BeginInvoke("SealSoftwarePackages", New Object() {sessionId, softwarePackageIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSealSoftwarePackages(ByVal asyncResult As System.IAsyncResult)
        ' The seal returns nothing, but a SOAP fault from it is thrown here, so End must still be
        ' called.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SealSoftwarePackagesAsync(ByVal sessionId As String, ByVal softwarePackageIds() As String)
        ' A Nothing userState leaves CancelAsync no token for this call and makes the event's
        ' UserState Nothing.
        Me.SealSoftwarePackagesAsync(sessionId, softwarePackageIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SealSoftwarePackagesAsync(ByVal sessionId As String, ByVal softwarePackageIds() As String, ByVal userState As Object)
        ' The delegate is made on the first asynchronous seal and reused afterwards on this
        ' instance.
        If (Me.SealSoftwarePackagesOperationCompleted Is Nothing) Then
            Me.SealSoftwarePackagesOperationCompleted = AddressOf Me.OnSealSoftwarePackagesOperationCompleted
        End If
        ' Returns before the server answers. Success or failure is known only from
        ' SealSoftwarePackagesCompleted.
        Me.InvokeAsync("SealSoftwarePackages", New Object() {sessionId, softwarePackageIds}, Me.SealSoftwarePackagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSealSoftwarePackagesOperationCompleted(ByVal arg As Object)
        ' Without a handler a failed seal goes unnoticed, because its Error is reported only
        ' through this event.
        If (Not (Me.SealSoftwarePackagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' AsyncCompletedEventArgs carries no results, matching the empty reply.
            RaiseEvent SealSoftwarePackagesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnsealSoftwarePackages(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageIds() As String)
        ' Sends the session id, then the id array. Because of IsNullable, an array of Nothing goes
        ' out as a nil element rather than being left out.
        Me.Invoke("UnsealSoftwarePackages", New Object() {sessionId, softwarePackageIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnsealSoftwarePackages(ByVal sessionId As String, ByVal softwarePackageIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string ties this call to UnsealSoftwarePackages' attributes, and with them to
        ' the "stringElements" item name.
        Return Me.BeginInvoke("UnsealSoftwarePackages", New Object() {sessionId, softwarePackageIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnsealSoftwarePackages(ByVal asyncResult As System.IAsyncResult)
        ' A fault raised while unsealing is thrown here, not in Begin.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnsealSoftwarePackagesAsync(ByVal sessionId As String, ByVal softwarePackageIds() As String)
        ' Forwards with a Nothing userState.
        Me.UnsealSoftwarePackagesAsync(sessionId, softwarePackageIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnsealSoftwarePackagesAsync(ByVal sessionId As String, ByVal softwarePackageIds() As String, ByVal userState As Object)
        ' Made once per instance and reused by later unseal calls.
        If (Me.UnsealSoftwarePackagesOperationCompleted Is Nothing) Then
            Me.UnsealSoftwarePackagesOperationCompleted = AddressOf Me.OnUnsealSoftwarePackagesOperationCompleted
        End If
        ' The result is reported only through UnsealSoftwarePackagesCompleted.
        Me.InvokeAsync("UnsealSoftwarePackages", New Object() {sessionId, softwarePackageIds}, Me.UnsealSoftwarePackagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnsealSoftwarePackagesOperationCompleted(ByVal arg As Object)
        ' With no handler attached, errors from the unseal are dropped.
        If (Not (Me.UnsealSoftwarePackagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results are passed on, since the operation returns nothing.
            RaiseEvent UnsealSoftwarePackagesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CopyElementsToSoftwarePackageVolume(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumeId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageVolumeSubPath() As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sourcePath As String)
        ' The volume and sub path as in DeleteElementsFromSoftwarePackageVolume, then the
        ' source the elements are copied from. Nothing is returned; the copy's progress is
        ' read with GetSDFileCopyOperationStatus.
        Me.Invoke("CopyElementsToSoftwarePackageVolume", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath, sourcePath})
    End Sub
    
    '''<remarks/>
    Public Function BeginCopyElementsToSoftwarePackageVolume(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumeSubPath() As String, ByVal sourcePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The four values go in the synchronous method's parameter order, and the sub path items
        ' are named "stringElements" from its attributes.
        Return Me.BeginInvoke("CopyElementsToSoftwarePackageVolume", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath, sourcePath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCopyElementsToSoftwarePackageVolume(ByVal asyncResult As System.IAsyncResult)
        ' A copy the server refuses is reported here as an exception. No progress is returned.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CopyElementsToSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumeSubPath() As String, ByVal sourcePath As String)
        ' A Nothing userState means concurrent copies started this way can't be told apart in the
        ' completed event.
        Me.CopyElementsToSoftwarePackageVolumeAsync(sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath, sourcePath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CopyElementsToSoftwarePackageVolumeAsync(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumeSubPath() As String, ByVal sourcePath As String, ByVal userState As Object)
        ' The delegate is made on first use and shared by all later copy calls on this instance.
        If (Me.CopyElementsToSoftwarePackageVolumeOperationCompleted Is Nothing) Then
            Me.CopyElementsToSoftwarePackageVolumeOperationCompleted = AddressOf Me.OnCopyElementsToSoftwarePackageVolumeOperationCompleted
        End If
        ' Returns at once. The request's outcome, not the copy's progress, comes through
        ' CopyElementsToSoftwarePackageVolumeCompleted.
        Me.InvokeAsync("CopyElementsToSoftwarePackageVolume", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath, sourcePath}, Me.CopyElementsToSoftwarePackageVolumeOperationCompleted, userState)
    End Sub
    
    Private Sub OnCopyElementsToSoftwarePackageVolumeOperationCompleted(ByVal arg As Object)
        ' Without a handler, a failed copy request is silently dropped.
        If (Not (Me.CopyElementsToSoftwarePackageVolumeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is used because the operation has no return value.
            RaiseEvent CopyElementsToSoftwarePackageVolumeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CopyElementsToSoftwarePackageVolume2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVolumeId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageVolumeSubPath() As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sourcePath As String, ByVal sourceOnManager As Boolean)
        ' As CopyElementsToSoftwarePackageVolume, with sourceOnManager after sourcePath as in
        ' CreateAddedProcedureWithNewFiles. A Boolean is always sent.
        Me.Invoke("CopyElementsToSoftwarePackageVolume2", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath, sourcePath, sourceOnManager})
    End Sub
    
    '''<remarks/>
    Public Function BeginCopyElementsToSoftwarePackageVolume2(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumeSubPath() As String, ByVal sourcePath As String, ByVal sourceOnManager As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Five values now, in CopyElementsToSoftwarePackageVolume2's parameter order. The name
        ' string must be this method's, not the four-argument one, or the sent layout won't match.
        Return Me.BeginInvoke("CopyElementsToSoftwarePackageVolume2", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath, sourcePath, sourceOnManager}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCopyElementsToSoftwarePackageVolume2(ByVal asyncResult As System.IAsyncResult)
        ' A fault from the copy request is thrown here.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CopyElementsToSoftwarePackageVolume2Async(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumeSubPath() As String, ByVal sourcePath As String, ByVal sourceOnManager As Boolean)
        ' Forwards with a Nothing userState, keeping sourceOnManager as given.
        Me.CopyElementsToSoftwarePackageVolume2Async(sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath, sourcePath, sourceOnManager, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CopyElementsToSoftwarePackageVolume2Async(ByVal sessionId As String, ByVal softwarePackageVolumeId As String, ByVal softwarePackageVolumeSubPath() As String, ByVal sourcePath As String, ByVal sourceOnManager As Boolean, ByVal userState As Object)
        ' OnCopyElementsToSoftwarePackageVolume2OperationCompleted stands in
        ' DSMWebServiceAPIService.SoftwareJobCreation.vb.
        If (Me.CopyElementsToSoftwarePackageVolume2OperationCompleted Is Nothing) Then
            ' The delegate is made on the first call and reused by every later asynchronous copy
            ' of this kind.
            Me.CopyElementsToSoftwarePackageVolume2OperationCompleted = AddressOf Me.OnCopyElementsToSoftwarePackageVolume2OperationCompleted
        End If
        ' The reply, or any error, goes to the completion handler. This method returns before the
        ' server answers.
        Me.InvokeAsync("CopyElementsToSoftwarePackageVolume2", New Object() {sessionId, softwarePackageVolumeId, softwarePackageVolumeSubPath, sourcePath, sourceOnManager}, Me.CopyElementsToSoftwarePackageVolume2OperationCompleted, userState)
    End Sub
    
End Class
