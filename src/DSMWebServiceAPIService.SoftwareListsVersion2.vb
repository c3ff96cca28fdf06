' Exposes a set of SOAP operations on a SoapHttpClientProtocol proxy, each reachable three ways: a
' blocking call, a Begin/End pair, and an event-based Async pair that reports through a Completed
' event. Each path hands the same operation name and an ordered object array to the base class's
' Invoke, BeginInvoke/EndInvoke or InvokeAsync. The array order must match the method's
' parameters, because the serializer maps values to the wrapped request's child elements by
' position. All operations but GetSoftwarePackage2 take a session id, a list handle and a count
' and return an array of SoftwarePackageProperties2 or UnitSoftwareJobProperties2. Event-based
' calls share per-operation state: a completion delegate field set on first use, and the event
' raised from it.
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
    ''' Returns at once and reports later through the
    ''' GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2Completed event. userState comes
    ''' back in the event args, so a caller with several calls in flight can tell them apart, and
    ''' CancelAsync(userState) on the proxy can target this call.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal userState As Object)
        ' The completion delegate is built only on the first call and then reused by every later
        ' call of this operation on this proxy instance.
        If (Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureGroupSoftwarePackageProcedures2OperationCompleted
        End If
        ' Invoke pairs these values with the parameters of the proxy method named by the string by
        ' position, not by name. Since listHandle and the count are both Long, swapping them here
        ' would compile and silently send each value in the other's element.
        Me.InvokeAsync("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, posted to the synchronization context captured when the call
    ''' started. In a Windows Forms app that is the UI thread, so handlers may update controls
    ''' directly.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedureGroupSoftwarePackageProcedures2OperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the event's delegate field is Nothing; testing it skips the
        ' cast and the argument allocation that RaiseEvent would have no use for.
        If (Not (Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2CompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs as the state of this callback, so
            ' the direct cast matches what arrives.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed on unchanged, so a fault or a cancellation
            ' reaches handlers as data instead of being thrown on this thread.
            RaiseEvent GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2Completed(Me, New GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAP action is empty and only the response element is renamed. The request element
    ''' defaults to the method name GetSoftwarePackages2, but the default reply name would be
    ''' GetSoftwarePackages2Response, so the explicit GetSoftwarePackagesResponse2 is what lets the
    ''' reply be read. Encoding is literal and wrapped, with both elements in the same namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackagesResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackages2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackagesReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackagePropertiesArray", IsNullable:=false)> SoftwarePackageProperties2()
        ' Blocks until the reply arrives or the proxy's Timeout elapses. A SOAP fault is thrown as
        ' SoapException and a transport failure as WebException, so no value is returned in those
        ' cases.
        Dim results() As Object = Me.Invoke("GetSoftwarePackages2", New Object() {sessionId, listHandle, noOfSoftwarePackages})
        ' results(0) is the return value. Because the array is marked nillable, an xsi:nil
        ' GetSoftwarePackagesReturn gives Nothing, while a present element with no
        ' softwarePackagePropertiesArray children gives a zero-length array; callers should handle
        ' both.
        Return CType(results(0),SoftwarePackageProperties2())
    End Function
    
    ''' <summary>
    ''' Sends the same request without blocking. The callback runs on a worker thread, not the
    ''' caller's context, and the IAsyncResult must be passed to EndGetSoftwarePackages2 to obtain
    ''' the result or the error.
    ''' </summary>
    Public Function BeginGetSoftwarePackages2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackages2", New Object() {sessionId, listHandle, noOfSoftwarePackages}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwarePackages2(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProperties2()
        ' EndInvoke waits if the call is still running, and rethrows here any fault or transport
        ' error raised during it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProperties2())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, which is enough for one outstanding call but gives handlers
    ''' nothing to tell concurrent calls of this operation apart.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackages2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long)
        Me.GetSoftwarePackages2Async(sessionId, listHandle, noOfSoftwarePackages, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackages2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal userState As Object)
        ' Checked on every call so the field is assigned once; every completion of this operation
        ' on this instance goes through the same private handler.
        If (Me.GetSoftwarePackages2OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackages2OperationCompleted = AddressOf Me.OnGetSoftwarePackages2OperationCompleted
        End If
        ' The request body is the same as the blocking call's; only how the result is delivered
        ' differs.
        Me.InvokeAsync("GetSoftwarePackages2", New Object() {sessionId, listHandle, noOfSoftwarePackages}, Me.GetSoftwarePackages2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackages2OperationCompleted(ByVal arg As Object)
        ' Skipping work when nobody listens also means a failed call with no subscriber goes
        ' unnoticed.
        If (Not (Me.GetSoftwarePackages2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw Results array, so the Nothing-versus-empty distinction
            ' of the blocking call carries over unchanged.
            RaiseEvent GetSoftwarePackages2Completed(Me, New GetSoftwarePackages2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Here every parameter and the return value is a single nillable element. Passing Nothing for
    ''' softwarePackageId or softwarePackagePropertiesRequired sends an xsi:nil element rather than
    ''' omitting it. The reply element is GetSoftwarePackageResponse2 instead of the default
    ''' GetSoftwarePackage2Response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackage2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageReturn", IsNullable:=true)> SoftwarePackageProperties2
        ' softwarePackagePropertiesRequired is serialized as a whole object into its own element,
        ' in third position after the id.
        Dim results() As Object = Me.Invoke("GetSoftwarePackage2", New Object() {sessionId, softwarePackageId, softwarePackagePropertiesRequired})
        ' A nil GetSoftwarePackageReturn yields Nothing, so callers must check the result before
        ' reading its properties.
        Return CType(results(0),SoftwarePackageProperties2)
    End Function
    
    Public Function BeginGetSoftwarePackage2(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must stay the same as in the blocking call, because both are read
        ' against the same method's parameter list.
        Return Me.BeginInvoke("GetSoftwarePackage2", New Object() {sessionId, softwarePackageId, softwarePackagePropertiesRequired}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwarePackage2(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProperties2
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts to a single object, not an array, matching the blocking call's return type.
        Return CType(results(0),SoftwarePackageProperties2)
    End Function
    
    Public Overloads Sub GetSoftwarePackage2Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired)
        ' Forwards with Nothing as userState, so completions of this overload carry no caller
        ' token.
        Me.GetSoftwarePackage2Async(sessionId, softwarePackageId, softwarePackagePropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackage2Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal userState As Object)
        If (Me.GetSoftwarePackage2OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackage2OperationCompleted = AddressOf Me.OnGetSoftwarePackage2OperationCompleted
        End If
        ' Reuses the delegate set on the line above; the request carries the same three elements
        ' as GetSoftwarePackage2.
        Me.InvokeAsync("GetSoftwarePackage2", New Object() {sessionId, softwarePackageId, softwarePackagePropertiesRequired}, Me.GetSoftwarePackage2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackage2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackage2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a handler is attached; Cancelled is True if CancelAsync was called
            ' with this call's userState before it completed.
            RaiseEvent GetSoftwarePackage2Completed(Me, New GetSoftwarePackage2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply element is GetSoftwarePackageInstallationsResponse2. Its items are named
    ''' unitSoftwareJobPropertiesArray, the same item name used by the three job list operations
    ''' below, so all four deserialize with the same UnitSoftwareJobProperties2 element mapping.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageInstallationsResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageInstallations2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageInstallations As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageInstallationsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobPropertiesArray", IsNullable:=false)> UnitSoftwareJobProperties2()
        ' Third in the array is noOfSoftwarePackageInstallations, sent as a plain Long, so it
        ' cannot be nil the way sessionId can.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageInstallations2", New Object() {sessionId, listHandle, noOfSoftwarePackageInstallations})
        ' Nothing for a nil return element and a zero-length array for an empty one, as with the
        ' package lists.
        Return CType(results(0),UnitSoftwareJobProperties2())
    End Function
    
    Public Function BeginGetSoftwarePackageInstallations2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageInstallations As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback runs off the caller's context; pair every Begin with an End so errors are
        ' observed.
        Return Me.BeginInvoke("GetSoftwarePackageInstallations2", New Object() {sessionId, listHandle, noOfSoftwarePackageInstallations}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwarePackageInstallations2(ByVal asyncResult As System.IAsyncResult) As UnitSoftwareJobProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same cast as the blocking call, applied to the values EndInvoke recovers.
        Return CType(results(0),UnitSoftwareJobProperties2())
    End Function
    
    Public Overloads Sub GetSoftwarePackageInstallations2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageInstallations As Long)
        ' The three-argument overload always supplies Nothing as userState.
        Me.GetSoftwarePackageInstallations2Async(sessionId, listHandle, noOfSoftwarePackageInstallations, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageInstallations2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageInstallations As Long, ByVal userState As Object)
        If (Me.GetSoftwarePackageInstallations2OperationCompleted Is Nothing) Then
            ' Assigned once per proxy instance; later calls reuse it.
            Me.GetSoftwarePackageInstallations2OperationCompleted = AddressOf Me.OnGetSoftwarePackageInstallations2OperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageInstallations2", New Object() {sessionId, listHandle, noOfSoftwarePackageInstallations}, Me.GetSoftwarePackageInstallations2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageInstallations2OperationCompleted(ByVal arg As Object)
        ' With no subscriber, the completed result is dropped here.
        If (Not (Me.GetSoftwarePackageInstallations2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageInstallations2Completed(Me, New GetSoftwarePackageInstallations2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAP action is empty. The request element takes the method name
    ''' GetUnitUnitSoftwareJobs2, while the reply is read from GetUnitUnitSoftwareJobsResponse2 and
    ''' the nillable array from GetUnitUnitSoftwareJobsReturn.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetUnitUnitSoftwareJobsResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitUnitSoftwareJobs2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitUnitSoftwareJobsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobPropertiesArray", IsNullable:=false)> UnitSoftwareJobProperties2()
        ' Blocks the calling thread; on a UI thread, prefer the Async overloads to keep the
        ' interface responsive.
        Dim results() As Object = Me.Invoke("GetUnitUnitSoftwareJobs2", New Object() {sessionId, listHandle, noOfUnitSoftwareJobs})
        ' The item element name matches the other job lists, so one UnitSoftwareJobProperties2
        ' mapping covers all of them.
        Return CType(results(0),UnitSoftwareJobProperties2())
    End Function
    
    Public Function BeginGetUnitUnitSoftwareJobs2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three positional values as the blocking call.
        Return Me.BeginInvoke("GetUnitUnitSoftwareJobs2", New Object() {sessionId, listHandle, noOfUnitSoftwareJobs}, callback, asyncState)
    End Function
    
    Public Function EndGetUnitUnitSoftwareJobs2(ByVal asyncResult As System.IAsyncResult) As UnitSoftwareJobProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any SOAP fault surfaces here as SoapException, not at the Begin call.
        Return CType(results(0),UnitSoftwareJobProperties2())
    End Function
    
    Public Overloads Sub GetUnitUnitSoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareJobs As Long)
        Me.GetUnitUnitSoftwareJobs2Async(sessionId, listHandle, noOfUnitSoftwareJobs, Nothing)
    End Sub
    
    Public Overloads Sub GetUnitUnitSoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareJobs As Long, ByVal userState As Object)
        ' Lazy one-time setup of the completion delegate shared by every call of this operation.
        If (Me.GetUnitUnitSoftwareJobs2OperationCompleted Is Nothing) Then
            Me.GetUnitUnitSoftwareJobs2OperationCompleted = AddressOf Me.OnGetUnitUnitSoftwareJobs2OperationCompleted
        End If
        ' userState travels to the Completed event untouched.
        Me.InvokeAsync("GetUnitUnitSoftwareJobs2", New Object() {sessionId, listHandle, noOfUnitSoftwareJobs}, Me.GetUnitUnitSoftwareJobs2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitUnitSoftwareJobs2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnitUnitSoftwareJobs2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Fires on the context captured at call start.
            RaiseEvent GetUnitUnitSoftwareJobs2Completed(Me, New GetUnitUnitSoftwareJobs2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply element is GetUnitUnitSoftwareInstallationJobsResponse2 and the return array is
    ''' GetUnitUnitSoftwareInstallationJobsReturn, each a renamed form of the default
    ''' method-name-plus-Response pattern.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetUnitUnitSoftwareInstallationJobsResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitUnitSoftwareInstallationJobs2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareInstallationJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitUnitSoftwareInstallationJobsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobPropertiesArray", IsNullable:=false)> UnitSoftwareJobProperties2()
        ' noOfUnitSoftwareInstallationJobs goes third and is serialized as a Long element.
        Dim results() As Object = Me.Invoke("GetUnitUnitSoftwareInstallationJobs2", New Object() {sessionId, listHandle, noOfUnitSoftwareInstallationJobs})
        ' results(0) can be Nothing when the return element is nil.
        Return CType(results(0),UnitSoftwareJobProperties2())
    End Function
    
    Public Function BeginGetUnitUnitSoftwareInstallationJobs2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareInstallationJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult is the only handle for retrieving this call's outcome.
        Return Me.BeginInvoke("GetUnitUnitSoftwareInstallationJobs2", New Object() {sessionId, listHandle, noOfUnitSoftwareInstallationJobs}, callback, asyncState)
    End Function
    
    Public Function EndGetUnitUnitSoftwareInstallationJobs2(ByVal asyncResult As System.IAsyncResult) As UnitSoftwareJobProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same return type and Nothing case as GetUnitUnitSoftwareInstallationJobs2.
        Return CType(results(0),UnitSoftwareJobProperties2())
    End Function
    
    Public Overloads Sub GetUnitUnitSoftwareInstallationJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareInstallationJobs As Long)
        ' Single-call convenience overload with no userState.
        Me.GetUnitUnitSoftwareInstallationJobs2Async(sessionId, listHandle, noOfUnitSoftwareInstallationJobs, Nothing)
    End Sub
    
    Public Overloads Sub GetUnitUnitSoftwareInstallationJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareInstallationJobs As Long, ByVal userState As Object)
        If (Me.GetUnitUnitSoftwareInstallationJobs2OperationCompleted Is Nothing) Then
            Me.GetUnitUnitSoftwareInstallationJobs2OperationCompleted = AddressOf Me.OnGetUnitUnitSoftwareInstallationJobs2OperationCompleted
        End If
        ' The event-based path for the same request; the outcome arrives through
        ' GetUnitUnitSoftwareInstallationJobs2Completed.
        Me.InvokeAsync("GetUnitUnitSoftwareInstallationJobs2", New Object() {sessionId, listHandle, noOfUnitSoftwareInstallationJobs}, Me.GetUnitUnitSoftwareInstallationJobs2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitUnitSoftwareInstallationJobs2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnitUnitSoftwareInstallationJobs2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry Results even when Error is set, so handlers should check Error
            ' first.
            RaiseEvent GetUnitUnitSoftwareInstallationJobs2Completed(Me, New GetUnitUnitSoftwareInstallationJobs2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns SoftwarePackageProperties2 items under the same softwarePackagePropertiesArray item
    ''' name as GetSoftwarePackages2, read from the GetSoftwarePackageGroupSoftwarePackagesResponse2
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageGroupSoftwarePackagesResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageGroupSoftwarePackages2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageGroupSoftwarePackagesReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackagePropertiesArray", IsNullable:=false)> SoftwarePackageProperties2()
        ' Parameter order sessionId, listHandle, noOfSoftwarePackages is the same as in
        ' GetSoftwarePackages2; only the operation name differs.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageGroupSoftwarePackages2", New Object() {sessionId, listHandle, noOfSoftwarePackages})
        ' Callers should expect Nothing for a nil return and an empty array for no items.
        Return CType(results(0),SoftwarePackageProperties2())
    End Function
    
    Public Function BeginGetSoftwarePackageGroupSoftwarePackages2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start; finish with EndGetSoftwarePackageGroupSoftwarePackages2.
        Return Me.BeginInvoke("GetSoftwarePackageGroupSoftwarePackages2", New Object() {sessionId, listHandle, noOfSoftwarePackages}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwarePackageGroupSoftwarePackages2(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast and Nothing rule as the blocking form.
        Return CType(results(0),SoftwarePackageProperties2())
    End Function
    
    Public Overloads Sub GetSoftwarePackageGroupSoftwarePackages2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long)
        Me.GetSoftwarePackageGroupSoftwarePackages2Async(sessionId, listHandle, noOfSoftwarePackages, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageGroupSoftwarePackages2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal userState As Object)
        If (Me.GetSoftwarePackageGroupSoftwarePackages2OperationCompleted Is Nothing) Then
            ' Set once, then reused by later calls on this proxy.
            Me.GetSoftwarePackageGroupSoftwarePackages2OperationCompleted = AddressOf Me.OnGetSoftwarePackageGroupSoftwarePackages2OperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageGroupSoftwarePackages2", New Object() {sessionId, listHandle, noOfSoftwarePackages}, Me.GetSoftwarePackageGroupSoftwarePackages2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageGroupSoftwarePackages2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageGroupSoftwarePackages2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with this proxy as sender, so one handler can serve several proxies.
            RaiseEvent GetSoftwarePackageGroupSoftwarePackages2Completed(Me, New GetSoftwarePackageGroupSoftwarePackages2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply is GetSoftwarePackageGroupSoftwarePackagesRecursiveResponse2 with a nillable
    ''' GetSoftwarePackageGroupSoftwarePackagesRecursiveReturn array. The signature matches the
    ''' non-recursive form, so only the operation name selects which one the service runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageGroupSoftwarePackagesRecursiveResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageGroupSoftwarePackagesRecursive2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageGroupSoftwarePackagesRecursiveReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackagePropertiesArray", IsNullable:=false)> SoftwarePackageProperties2()
        ' Mistyping this string would make Invoke look up a different or nonexistent proxy method
        ' rather than fail at compile time.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageGroupSoftwarePackagesRecursive2", New Object() {sessionId, listHandle, noOfSoftwarePackages})
        ' Same element mapping as the non-recursive result.
        Return CType(results(0),SoftwarePackageProperties2())
    End Function
    
    Public Function BeginGetSoftwarePackageGroupSoftwarePackagesRecursive2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name string must stay equal to the blocking method's name.
        Return Me.BeginInvoke("GetSoftwarePackageGroupSoftwarePackagesRecursive2", New Object() {sessionId, listHandle, noOfSoftwarePackages}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwarePackageGroupSoftwarePackagesRecursive2(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns Nothing when the service answers with a nil array.
        Return CType(results(0),SoftwarePackageProperties2())
    End Function
    
    Public Overloads Sub GetSoftwarePackageGroupSoftwarePackagesRecursive2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long)
        Me.GetSoftwarePackageGroupSoftwarePackagesRecursive2Async(sessionId, listHandle, noOfSoftwarePackages, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageGroupSoftwarePackagesRecursive2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal userState As Object)
        If (Me.GetSoftwarePackageGroupSoftwarePackagesRecursive2OperationCompleted Is Nothing) Then
            ' One-time delegate assignment for the recursive operation.
            Me.GetSoftwarePackageGroupSoftwarePackagesRecursive2OperationCompleted = AddressOf Me.OnGetSoftwarePackageGroupSoftwarePackagesRecursive2OperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageGroupSoftwarePackagesRecursive2", New Object() {sessionId, listHandle, noOfSoftwarePackages}, Me.GetSoftwarePackageGroupSoftwarePackagesRecursive2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageGroupSoftwarePackagesRecursive2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageGroupSoftwarePackagesRecursive2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps Results, Error, Cancelled and UserState for handlers.
            RaiseEvent GetSoftwarePackageGroupSoftwarePackagesRecursive2Completed(Me, New GetSoftwarePackageGroupSoftwarePackagesRecursive2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply is read from GetSoftwareJobUnitSoftwareJobsResponse2; the array of
    ''' UnitSoftwareJobProperties2 items uses the shared unitSoftwareJobPropertiesArray item name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobUnitSoftwareJobsResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobUnitSoftwareJobs2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobUnits As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwareJobUnitSoftwareJobsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobPropertiesArray", IsNullable:=false)> UnitSoftwareJobProperties2()
        ' The count parameter here is noOfSoftwareJobUnits, third in the array.
        Dim results() As Object = Me.Invoke("GetSoftwareJobUnitSoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobUnits})
        ' Nothing for a nil return element, and an empty array when no items are present.
        Return CType(results(0),UnitSoftwareJobProperties2())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobUnitSoftwareJobs2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobUnits As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request; the result and any error come only from
        ' EndGetSoftwareJobUnitSoftwareJobs2.
        Return Me.BeginInvoke("GetSoftwareJobUnitSoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobUnits}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobUnitSoftwareJobs2(ByVal asyncResult As System.IAsyncResult) As UnitSoftwareJobProperties2()
        ' Same shape and Nothing rule as the blocking call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UnitSoftwareJobProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobUnitSoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobUnits As Long)
        ' Forwards with Nothing as userState.
        Me.GetSoftwareJobUnitSoftwareJobs2Async(sessionId, listHandle, noOfSoftwareJobUnits, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobUnitSoftwareJobs2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobUnits As Long, ByVal userState As Object)
        If (Me.GetSoftwareJobUnitSoftwareJobs2OperationCompleted Is Nothing) Then
            ' Assigned on the first event-based call, then reused.
            Me.GetSoftwareJobUnitSoftwareJobs2OperationCompleted = AddressOf Me.OnGetSoftwareJobUnitSoftwareJobs2OperationCompleted
        End If
        ' userState is handed back in GetSoftwareJobUnitSoftwareJobs2Completed.
        Me.InvokeAsync("GetSoftwareJobUnitSoftwareJobs2", New Object() {sessionId, listHandle, noOfSoftwareJobUnits}, Me.GetSoftwareJobUnitSoftwareJobs2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwareJobUnitSoftwareJobs2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobUnitSoftwareJobs2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Fires on the captured context, only when a handler is attached.
            RaiseEvent GetSoftwareJobUnitSoftwareJobs2Completed(Me, New GetSoftwareJobUnitSoftwareJobs2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
