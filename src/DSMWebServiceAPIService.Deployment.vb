' Client-side calls to a remote SOAP service that lists deployment packages, scans and deploys
' packages, stages packages, reports job status, and suspends, resumes or discards deployment
' jobs. Each operation is offered three ways: a blocking call through Invoke, a Begin/End pair
' built on IAsyncResult, and event-based Async overloads that finish in a private handler which
' raises a Completed event. All three forms pass the same operation-name string and the same
' ordered argument array to the base SoapHttpClientProtocol, which serializes the arguments and
' reads the reply. The only state the methods share is a lazily created completion delegate per
' operation and the Completed events with their implicit backing fields.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeploymentPackages(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal deploymentPackagePropertiesRequired As DeploymentPackagePropertiesRequired) As <System.Xml.Serialization.XmlArrayItemAttribute("deploymentPackagePropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("arrayOfDeploymentPackageProperties", IsNullable:=true)> DeploymentPackageProperties()
        ' Invoke finds the SOAP metadata for this call by the name string, so the string must
        ' match this method's own name exactly. The object array must list the arguments in the
        ' same order as the parameters, because each one is written by position into the wrapped
        ' request element. A SOAP fault or transport error is thrown here as an exception.
        Dim results() As Object = Me.Invoke("GetDeploymentPackages", New Object() {sessionId, deploymentPackagePropertiesRequired})
        ' Invoke puts the return value at index 0. If the service sends a null array, the cast
        ' leaves Nothing, so callers must check for Nothing as well as for an empty array.
        Return CType(results(0),DeploymentPackageProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetDeploymentPackages(ByVal sessionId As String, ByVal deploymentPackagePropertiesRequired As DeploymentPackagePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking. The returned IAsyncResult is the only handle
        ' for the reply and must later be passed to EndGetDeploymentPackages.
        Return Me.BeginInvoke("GetDeploymentPackages", New Object() {sessionId, deploymentPackagePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDeploymentPackages(ByVal asyncResult As System.IAsyncResult) As DeploymentPackageProperties()
        ' EndInvoke waits if the call has not finished yet. Any transport or SOAP error is
        ' rethrown here, not when the call began.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the reply the same way as the blocking call: the package array is at index 0 and
        ' may be Nothing.
        Return CType(results(0),DeploymentPackageProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDeploymentPackagesAsync(ByVal sessionId As String, ByVal deploymentPackagePropertiesRequired As DeploymentPackagePropertiesRequired)
        ' Sends Nothing as userState, so handlers of overlapping calls made through this overload
        ' cannot tell them apart by state.
        Me.GetDeploymentPackagesAsync(sessionId, deploymentPackagePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDeploymentPackagesAsync(ByVal sessionId As String, ByVal deploymentPackagePropertiesRequired As DeploymentPackagePropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created on the first async call and reused by every later
        ' call on this instance.
        If (Me.GetDeploymentPackagesOperationCompleted Is Nothing) Then
            Me.GetDeploymentPackagesOperationCompleted = AddressOf Me.OnGetDeploymentPackagesOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call ends, the base class posts the result to the
        ' cached delegate through the synchronization context captured at this point, so in a UI
        ' application the handler runs on the thread that started the call.
        Me.InvokeAsync("GetDeploymentPackages", New Object() {sessionId, deploymentPackagePropertiesRequired}, Me.GetDeploymentPackagesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion object from InvokeAsync. It arrives as Object because the callback
    ''' is a SendOrPostCallback.
    ''' </summary>
    Private Sub OnGetDeploymentPackagesOperationCompleted(ByVal arg As Object)
        ' Tests the implicit backing field of the GetDeploymentPackagesCompleted event. If no
        ' handler is attached, the result and any error are dropped without notice.
        If (Not (Me.GetDeploymentPackagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes on the raw Results array, where index 0 holds the package array, along with
            ' Error, Cancelled and the caller's UserState. The typed event args read the result
            ' out of this array.
            RaiseEvent GetDeploymentPackagesCompleted(Me, New GetDeploymentPackagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ScanPackageOnTargetComputers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal scanParameters As ScanParameters, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal scanPackageInfo As ScanPackageInfo, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal jobName As String) As <System.Xml.Serialization.XmlElementAttribute("jobId")> Integer
        ' Sends four arguments in parameter order; a reordering here would put values into the
        ' wrong request elements. Each reference-type argument is marked nullable, so a Nothing
        ' argument is still sent as an element marked nil rather than being left out.
        Dim results() As Object = Me.Invoke("ScanPackageOnTargetComputers", New Object() {sessionId, scanParameters, scanPackageInfo, jobName})
        ' The job id comes back in the jobId element at index 0. For example, a returned 42 widens
        ' without loss to the Long 42 when passed as jobId to the job calls below, which take
        ' Long.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Function BeginScanPackageOnTargetComputers(ByVal sessionId As String, ByVal scanParameters As ScanParameters, ByVal scanPackageInfo As ScanPackageInfo, ByVal jobName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same four-value argument array as the blocking call. The IAsyncResult must
        ' later reach EndScanPackageOnTargetComputers.
        Return Me.BeginInvoke("ScanPackageOnTargetComputers", New Object() {sessionId, scanParameters, scanPackageInfo, jobName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndScanPackageOnTargetComputers(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Under this cast a Nothing result becomes 0 rather than an error, so a job id of 0 can
        ' also mean that no value came back.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ScanPackageOnTargetComputersAsync(ByVal sessionId As String, ByVal scanParameters As ScanParameters, ByVal scanPackageInfo As ScanPackageInfo, ByVal jobName As String)
        ' Forwards to the overload below with no user state.
        Me.ScanPackageOnTargetComputersAsync(sessionId, scanParameters, scanPackageInfo, jobName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ScanPackageOnTargetComputersAsync(ByVal sessionId As String, ByVal scanParameters As ScanParameters, ByVal scanPackageInfo As ScanPackageInfo, ByVal jobName As String, ByVal userState As Object)
        ' Same lazy, once-per-instance creation of the completion delegate as for the package
        ' listing.
        If (Me.ScanPackageOnTargetComputersOperationCompleted Is Nothing) Then
            Me.ScanPackageOnTargetComputersOperationCompleted = AddressOf Me.OnScanPackageOnTargetComputersOperationCompleted
        End If
        ' The argument array passed here must stay in step with the blocking and Begin forms,
        ' because the same SOAP metadata serializes all three.
        Me.InvokeAsync("ScanPackageOnTargetComputers", New Object() {sessionId, scanParameters, scanPackageInfo, jobName}, Me.ScanPackageOnTargetComputersOperationCompleted, userState)
    End Sub
    
    Private Sub OnScanPackageOnTargetComputersOperationCompleted(ByVal arg As Object)
        ' With no subscriber to ScanPackageOnTargetComputersCompleted, the job id from an async
        ' scan is lost.
        If (Not (Me.ScanPackageOnTargetComputersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the Results array, whose index 0 holds the Integer job id.
            RaiseEvent ScanPackageOnTargetComputersCompleted(Me, New ScanPackageOnTargetComputersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeployPackage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal jobId As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal deploymentInfo As DeploymentInfo, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal deploymentPackageInfo As DeploymentPackageInfo)
        ' The reply carries no value, so the Invoke result is ignored and errors are the only
        ' outcome the caller sees. jobId is a value type without the nullable attribute, so it is
        ' always sent as a number.
        Me.Invoke("DeployPackage", New Object() {sessionId, jobId, deploymentInfo, deploymentPackageInfo})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeployPackage(ByVal sessionId As String, ByVal jobId As Long, ByVal deploymentInfo As DeploymentInfo, ByVal deploymentPackageInfo As DeploymentPackageInfo, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult must reach EndDeployPackage even though nothing is returned, or a
        ' server error will go unseen.
        Return Me.BeginInvoke("DeployPackage", New Object() {sessionId, jobId, deploymentInfo, deploymentPackageInfo}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeployPackage(ByVal asyncResult As System.IAsyncResult)
        ' Exists only to wait for completion and rethrow any fault; the empty result is discarded.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeployPackageAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal deploymentInfo As DeploymentInfo, ByVal deploymentPackageInfo As DeploymentPackageInfo)
        ' Forwards to the overload below with no user state.
        Me.DeployPackageAsync(sessionId, jobId, deploymentInfo, deploymentPackageInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeployPackageAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal deploymentInfo As DeploymentInfo, ByVal deploymentPackageInfo As DeploymentPackageInfo, ByVal userState As Object)
        If (Me.DeployPackageOperationCompleted Is Nothing) Then
            Me.DeployPackageOperationCompleted = AddressOf Me.OnDeployPackageOperationCompleted
        End If
        ' Same argument order as the blocking DeployPackage: session, job id, deployment info,
        ' package info.
        Me.InvokeAsync("DeployPackage", New Object() {sessionId, jobId, deploymentInfo, deploymentPackageInfo}, Me.DeployPackageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an async DeployPackage completes; it mirrors the other handlers but has no result
    ''' to pass on.
    ''' </summary>
    Private Sub OnDeployPackageOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeployPackageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is enough because the operation returns nothing;
            ' handlers should check Error to learn whether the deployment request failed.
            RaiseEvent DeployPackageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeploymentJobStatus(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal jobId As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerStatusInfoRequired As ComputerStatusInfoRequired, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("computerStatusInfoArray", IsNullable:=false)> ByRef arrayOfComputerStatusInfo() As ComputerStatusInfo) As <System.Xml.Serialization.XmlElementAttribute("bNoMoreComputers")> Boolean
        ' Only three values are sent: the array parameter is output only, so whatever array the
        ' caller passes in is not transmitted and is replaced.
        Dim results() As Object = Me.Invoke("GetDeploymentJobStatus", New Object() {sessionId, jobId, computerStatusInfoRequired})
        ' Reply values come back in order, with the return value first. The computer status array
        ' is therefore at index 1, and swapping the indexes would fail the casts.
        arrayOfComputerStatusInfo = CType(results(1),ComputerStatusInfo())
        ' The Boolean travels as the bNoMoreComputers element. Under this cast a Nothing value
        ' becomes False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDeploymentJobStatus(ByVal sessionId As String, ByVal jobId As Long, ByVal computerStatusInfoRequired As ComputerStatusInfoRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array output is not part of the Begin call; it is delivered by
        ' EndGetDeploymentJobStatus through its ByRef parameter.
        Return Me.BeginInvoke("GetDeploymentJobStatus", New Object() {sessionId, jobId, computerStatusInfoRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDeploymentJobStatus(ByVal asyncResult As System.IAsyncResult, ByRef arrayOfComputerStatusInfo() As ComputerStatusInfo) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same index layout as the blocking call: the array at 1 and the Boolean at 0.
        arrayOfComputerStatusInfo = CType(results(1),ComputerStatusInfo())
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDeploymentJobStatusAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal computerStatusInfoRequired As ComputerStatusInfoRequired)
        ' Forwards to the overload below with no user state.
        Me.GetDeploymentJobStatusAsync(sessionId, jobId, computerStatusInfoRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDeploymentJobStatusAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal computerStatusInfoRequired As ComputerStatusInfoRequired, ByVal userState As Object)
        If (Me.GetDeploymentJobStatusOperationCompleted Is Nothing) Then
            Me.GetDeploymentJobStatusOperationCompleted = AddressOf Me.OnGetDeploymentJobStatusOperationCompleted
        End If
        ' Sends the same three values as the blocking form; the array output comes back only
        ' through the completion event.
        Me.InvokeAsync("GetDeploymentJobStatus", New Object() {sessionId, jobId, computerStatusInfoRequired}, Me.GetDeploymentJobStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeploymentJobStatusOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, both the Boolean and the status array from an async call are
        ' dropped.
        If (Not (Me.GetDeploymentJobStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on, so the typed args can expose both the Boolean
            ' at index 0 and the computer array at index 1.
            RaiseEvent GetDeploymentJobStatusCompleted(Me, New GetDeploymentJobStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub StagePackage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal jobId As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal stagingCredentials As StagingCredentials, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal deploymentPackageInfo As DeploymentPackageInfo)
        ' Same shape as DeployPackage, but with staging credentials in place of deployment info.
        ' No value comes back, so only a thrown exception signals failure.
        Me.Invoke("StagePackage", New Object() {sessionId, jobId, stagingCredentials, deploymentPackageInfo})
    End Sub
    
    '''<remarks/>
    Public Function BeginStagePackage(ByVal sessionId As String, ByVal jobId As Long, ByVal stagingCredentials As StagingCredentials, ByVal deploymentPackageInfo As DeploymentPackageInfo, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult must reach EndStagePackage for any error to surface.
        Return Me.BeginInvoke("StagePackage", New Object() {sessionId, jobId, stagingCredentials, deploymentPackageInfo}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndStagePackage(ByVal asyncResult As System.IAsyncResult)
        ' Waits for completion and rethrows any fault; there is no result.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub StagePackageAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal stagingCredentials As StagingCredentials, ByVal deploymentPackageInfo As DeploymentPackageInfo)
        ' Forwards to the overload below with no user state.
        Me.StagePackageAsync(sessionId, jobId, stagingCredentials, deploymentPackageInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub StagePackageAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal stagingCredentials As StagingCredentials, ByVal deploymentPackageInfo As DeploymentPackageInfo, ByVal userState As Object)
        If (Me.StagePackageOperationCompleted Is Nothing) Then
            Me.StagePackageOperationCompleted = AddressOf Me.OnStagePackageOperationCompleted
        End If
        ' Argument order must match the blocking StagePackage: session, job id, credentials,
        ' package info.
        Me.InvokeAsync("StagePackage", New Object() {sessionId, jobId, stagingCredentials, deploymentPackageInfo}, Me.StagePackageOperationCompleted, userState)
    End Sub
    
    Private Sub OnStagePackageOperationCompleted(ByVal arg As Object)
        If (Not (Me.StagePackageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Reports only the error, cancellation and user state, since staging returns nothing.
            RaiseEvent StagePackageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetDeploymentPackagesOnScalabilitySeverResponse", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeploymentPackagesOnScalabilityServer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal scalabilityServerName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ssPackageInfoRequired As SSPackageInfoRequired) As <System.Xml.Serialization.XmlArrayItemAttribute("ssPackageInfoArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("arrayOfSSPackageInfo", IsNullable:=true)> SSPackageInfo()
        ' The attribute on this method names the response element explicitly, and that name
        ' differs from the method name. The reply is read only if its root element matches that
        ' declared name, so it must stay as written.
        Dim results() As Object = Me.Invoke("GetDeploymentPackagesOnScalabilityServer", New Object() {sessionId, scalabilityServerName, ssPackageInfoRequired})
        ' The package array is at index 0 and may be Nothing if the server sends it as nil.
        Return CType(results(0),SSPackageInfo())
    End Function
    
    '''<remarks/>
    Public Function BeginGetDeploymentPackagesOnScalabilityServer(ByVal sessionId As String, ByVal scalabilityServerName As String, ByVal ssPackageInfoRequired As SSPackageInfoRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three values as the blocking form. The reply is unpacked by
        ' EndGetDeploymentPackagesOnScalabilityServer.
        Return Me.BeginInvoke("GetDeploymentPackagesOnScalabilityServer", New Object() {sessionId, scalabilityServerName, ssPackageInfoRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDeploymentPackagesOnScalabilityServer(ByVal asyncResult As System.IAsyncResult) As SSPackageInfo()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call, so the same response element name applies here.
        Return CType(results(0),SSPackageInfo())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDeploymentPackagesOnScalabilityServerAsync(ByVal sessionId As String, ByVal scalabilityServerName As String, ByVal ssPackageInfoRequired As SSPackageInfoRequired)
        ' Forwards to the overload below with no user state.
        Me.GetDeploymentPackagesOnScalabilityServerAsync(sessionId, scalabilityServerName, ssPackageInfoRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDeploymentPackagesOnScalabilityServerAsync(ByVal sessionId As String, ByVal scalabilityServerName As String, ByVal ssPackageInfoRequired As SSPackageInfoRequired, ByVal userState As Object)
        If (Me.GetDeploymentPackagesOnScalabilityServerOperationCompleted Is Nothing) Then
            Me.GetDeploymentPackagesOnScalabilityServerOperationCompleted = AddressOf Me.OnGetDeploymentPackagesOnScalabilityServerOperationCompleted
        End If
        ' Same argument order as the blocking form: session, server name, required-info selector.
        Me.InvokeAsync("GetDeploymentPackagesOnScalabilityServer", New Object() {sessionId, scalabilityServerName, ssPackageInfoRequired}, Me.GetDeploymentPackagesOnScalabilityServerOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeploymentPackagesOnScalabilityServerOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDeploymentPackagesOnScalabilityServerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args get the Results array, whose index 0 holds the package array.
            RaiseEvent GetDeploymentPackagesOnScalabilityServerCompleted(Me, New GetDeploymentPackagesOnScalabilityServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SuspendDeploymentJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal jobId As Long)
        ' Sends only the session and job id; the reply is empty, so success is shown only by the
        ' absence of an exception.
        Me.Invoke("SuspendDeploymentJob", New Object() {sessionId, jobId})
    End Sub
    
    '''<remarks/>
    Public Function BeginSuspendDeploymentJob(ByVal sessionId As String, ByVal jobId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult must reach EndSuspendDeploymentJob.
        Return Me.BeginInvoke("SuspendDeploymentJob", New Object() {sessionId, jobId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSuspendDeploymentJob(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SuspendDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long)
        ' Forwards to the overload below with no user state.
        Me.SuspendDeploymentJobAsync(sessionId, jobId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SuspendDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal userState As Object)
        If (Me.SuspendDeploymentJobOperationCompleted Is Nothing) Then
            Me.SuspendDeploymentJobOperationCompleted = AddressOf Me.OnSuspendDeploymentJobOperationCompleted
        End If
        ' Two-value argument array, the same as the blocking suspend call.
        Me.InvokeAsync("SuspendDeploymentJob", New Object() {sessionId, jobId}, Me.SuspendDeploymentJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnSuspendDeploymentJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.SuspendDeploymentJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result exists, so handlers rely on Error to see whether the suspend was rejected.
            RaiseEvent SuspendDeploymentJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ResumeDeploymentJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal jobId As Long)
        ' Same two-value request as suspend, sent under the resume operation name.
        Me.Invoke("ResumeDeploymentJob", New Object() {sessionId, jobId})
    End Sub
    
    '''<remarks/>
    Public Function BeginResumeDeploymentJob(ByVal sessionId As String, ByVal jobId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult must reach EndResumeDeploymentJob.
        Return Me.BeginInvoke("ResumeDeploymentJob", New Object() {sessionId, jobId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndResumeDeploymentJob(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResumeDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long)
        ' Forwards to the overload below with no user state.
        Me.ResumeDeploymentJobAsync(sessionId, jobId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResumeDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal userState As Object)
        If (Me.ResumeDeploymentJobOperationCompleted Is Nothing) Then
            Me.ResumeDeploymentJobOperationCompleted = AddressOf Me.OnResumeDeploymentJobOperationCompleted
        End If
        ' Two-value argument array, the same as the blocking resume call.
        Me.InvokeAsync("ResumeDeploymentJob", New Object() {sessionId, jobId}, Me.ResumeDeploymentJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnResumeDeploymentJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResumeDeploymentJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers check Error; a Nothing error means the call completed without a fault.
            RaiseEvent ResumeDeploymentJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DiscardDeploymentJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal jobId As Long)
        ' Same two-value request as suspend and resume, sent under the discard operation name.
        Me.Invoke("DiscardDeploymentJob", New Object() {sessionId, jobId})
    End Sub
    
    '''<remarks/>
    Public Function BeginDiscardDeploymentJob(ByVal sessionId As String, ByVal jobId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult must reach EndDiscardDeploymentJob.
        Return Me.BeginInvoke("DiscardDeploymentJob", New Object() {sessionId, jobId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDiscardDeploymentJob(ByVal asyncResult As System.IAsyncResult)
        ' Waits for completion and rethrows any fault.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DiscardDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long)
        ' Forwards to the overload below with no user state.
        Me.DiscardDeploymentJobAsync(sessionId, jobId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DiscardDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal userState As Object)
        If (Me.DiscardDeploymentJobOperationCompleted Is Nothing) Then
            Me.DiscardDeploymentJobOperationCompleted = AddressOf Me.OnDiscardDeploymentJobOperationCompleted
        End If
        ' Two-value argument array, the same as the blocking discard call.
        Me.InvokeAsync("DiscardDeploymentJob", New Object() {sessionId, jobId}, Me.DiscardDeploymentJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnDiscardDeploymentJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.DiscardDeploymentJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the other operations that return nothing, only the error, cancellation and
            ' user state are reported.
            RaiseEvent DiscardDeploymentJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
