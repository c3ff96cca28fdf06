' Client-side proxy operations that call a remote SOAP web service to unlink asset jobs from a
' unit or unit group, trigger a job check, page through OS images, unit group computer members and
' OSIM targets, ask whether service-desk integration is on, fetch a request URL for a job
' container, and create a job container. Each operation comes in up to three calling styles that
' all feed the base SoapHttpClientProtocol: a blocking method that calls Invoke, a Begin/End pair
' over BeginInvoke and EndInvoke, and an ...Async pair over InvokeAsync that reports through a
' completion event. The blocking method carries the SOAP attributes, and the base class finds it
' by the name string passed to Invoke, so its parameter order fixes the order of the Object array
' built in every other style. The Async style uses per-operation callback fields and events of
' this partial class, and each callback delegate is created on first use and then reused.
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
    ''' Document/literal wrapped binding: the request becomes one wrapper element named after this
    ''' method in the service namespace, with each argument as a child element, and the empty first
    ''' argument sends an empty SOAPAction. Invoke looks this method up by the string it is given,
    ''' so renaming the method without changing that string breaks every calling style for this
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnLinkAssetJobsFromUnit(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal unitObjectType As UnitObjectType, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal arrayOfAssetJobIds() As String)
        ' The array order must match this method's parameter order, because the serializer maps
        ' arguments by position. A Nothing id array is sent as a nil element because of
        ' IsNullable; otherwise each id becomes a stringElements child. Nothing is returned, so
        ' the result array from Invoke is discarded, and a SOAP fault surfaces as an exception
        ' thrown here.
        Me.Invoke("UnLinkAssetJobsFromUnit", New Object() {sessionId, unitObjectType, unitId, arrayOfAssetJobIds})
    End Sub
    
    Public Function BeginUnLinkAssetJobsFromUnit(ByVal sessionId As String, ByVal unitObjectType As UnitObjectType, ByVal unitId As String, ByVal arrayOfAssetJobIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later go to
        ' EndUnLinkAssetJobsFromUnit, and callback runs when the response arrives, with asyncState
        ' available on that result.
        Return Me.BeginInvoke("UnLinkAssetJobsFromUnit", New Object() {sessionId, unitObjectType, unitId, arrayOfAssetJobIds}, callback, asyncState)
    End Function
    
    Public Sub EndUnLinkAssetJobsFromUnit(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke waits for completion if needed and rethrows any transport error or SOAP fault,
        ' so it must still be called even though the operation returns nothing.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub UnLinkAssetJobsFromUnitAsync(ByVal sessionId As String, ByVal unitObjectType As UnitObjectType, ByVal unitId As String, ByVal arrayOfAssetJobIds() As String)
        ' Passing Nothing as userState means the completion event carries Nothing in UserState, so
        ' concurrent calls made through this overload cannot be told apart by that value.
        Me.UnLinkAssetJobsFromUnitAsync(sessionId, unitObjectType, unitId, arrayOfAssetJobIds, Nothing)
    End Sub
    
    Public Overloads Sub UnLinkAssetJobsFromUnitAsync(ByVal sessionId As String, ByVal unitObjectType As UnitObjectType, ByVal unitId As String, ByVal arrayOfAssetJobIds() As String, ByVal userState As Object)
        ' The callback delegate is built once and cached in the field, so later calls reuse the
        ' same instance instead of creating a new one each time.
        If (Me.UnLinkAssetJobsFromUnitOperationCompleted Is Nothing) Then
            Me.UnLinkAssetJobsFromUnitOperationCompleted = AddressOf Me.OnUnLinkAssetJobsFromUnitOperationCompleted
        End If
        ' InvokeAsync returns at once. Failures do not throw here; they arrive in the Error
        ' property of the completion event. The callback is posted through the synchronization
        ' context captured at the call, so in a UI application the event is raised on the thread
        ' that started the call.
        Me.InvokeAsync("UnLinkAssetJobsFromUnit", New Object() {sessionId, unitObjectType, unitId, arrayOfAssetJobIds}, Me.UnLinkAssetJobsFromUnitOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished call and turns the base class's result into the public completion
    ''' event.
    ''' </summary>
    Private Sub OnUnLinkAssetJobsFromUnitOperationCompleted(ByVal arg As Object)
        ' UnLinkAssetJobsFromUnitCompletedEvent is the backing field that Visual Basic generates
        ' for the event. Testing it skips building event args when no handler is subscribed.
        If (Not (Me.UnLinkAssetJobsFromUnitCompletedEvent) Is Nothing) Then
            ' The base class hands this callback an InvokeCompletedEventArgs, so the cast holds.
            ' The parameter is typed Object only to fit the SendOrPostCallback signature.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation returns nothing, so plain AsyncCompletedEventArgs is enough and
            ' invokeArgs.Results is dropped.
            RaiseEvent UnLinkAssetJobsFromUnitCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped binding as UnLinkAssetJobsFromUnit, but it targets a unit group by id and takes
    ''' no unit object type, so the request has three children: sessionId, unitGroupId and the id
    ''' array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnLinkAssetJobsFromUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal arrayOfAssetJobIds() As String)
        ' Arguments go in declared order. An empty id array is sent as an empty wrapper element,
        ' while Nothing is sent as nil.
        Me.Invoke("UnLinkAssetJobsFromUnitGroup", New Object() {sessionId, unitGroupId, arrayOfAssetJobIds})
    End Sub
    
    Public Function BeginUnLinkAssetJobsFromUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal arrayOfAssetJobIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array built here must match the one in UnLinkAssetJobsFromUnitGroup element for
        ' element, since both are serialized against that method's signature.
        Return Me.BeginInvoke("UnLinkAssetJobsFromUnitGroup", New Object() {sessionId, unitGroupId, arrayOfAssetJobIds}, callback, asyncState)
    End Function
    
    Public Sub EndUnLinkAssetJobsFromUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the call; there is no value to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub UnLinkAssetJobsFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal arrayOfAssetJobIds() As String)
        ' Delegates with Nothing as userState.
        Me.UnLinkAssetJobsFromUnitGroupAsync(sessionId, unitGroupId, arrayOfAssetJobIds, Nothing)
    End Sub
    
    Public Overloads Sub UnLinkAssetJobsFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal arrayOfAssetJobIds() As String, ByVal userState As Object)
        ' Same lazy, one-time creation of the cached callback as the other Async methods.
        If (Me.UnLinkAssetJobsFromUnitGroupOperationCompleted Is Nothing) Then
            Me.UnLinkAssetJobsFromUnitGroupOperationCompleted = AddressOf Me.OnUnLinkAssetJobsFromUnitGroupOperationCompleted
        End If
        Me.InvokeAsync("UnLinkAssetJobsFromUnitGroup", New Object() {sessionId, unitGroupId, arrayOfAssetJobIds}, Me.UnLinkAssetJobsFromUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnLinkAssetJobsFromUnitGroupOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached; the finished call's result is then simply
        ' dropped.
        If (Not (Me.UnLinkAssetJobsFromUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through unchanged so handlers can tell
            ' failure from success.
            RaiseEvent UnLinkAssetJobsFromUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The two arrays are serialized with item names triggerInfoArray and cmdParamsArray.
    ''' IsNullable:=false on the items means a Nothing entry inside either array is not written as a
    ''' nil element, while the arrays themselves may be sent as nil.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ActivateJobCheck(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("triggerInfoArray", IsNullable:=false)> ByVal triggInfoList() As TriggerInfo, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("cmdParamsArray", IsNullable:=false)> ByVal cmdParams() As AMExtraCmdParam)
        ' No value comes back, so success is shown only by the absence of an exception.
        Me.Invoke("ActivateJobCheck", New Object() {sessionId, triggInfoList, cmdParams})
    End Sub
    
    Public Function BeginActivateJobCheck(ByVal sessionId As String, ByVal triggInfoList() As TriggerInfo, ByVal cmdParams() As AMExtraCmdParam, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order here matches the parameter order of ActivateJobCheck: sessionId,
        ' triggInfoList, cmdParams.
        Return Me.BeginInvoke("ActivateJobCheck", New Object() {sessionId, triggInfoList, cmdParams}, callback, asyncState)
    End Function
    
    Public Sub EndActivateJobCheck(ByVal asyncResult As System.IAsyncResult)
        ' Must be called with the IAsyncResult from BeginActivateJobCheck to observe a failure.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub ActivateJobCheckAsync(ByVal sessionId As String, ByVal triggInfoList() As TriggerInfo, ByVal cmdParams() As AMExtraCmdParam)
        Me.ActivateJobCheckAsync(sessionId, triggInfoList, cmdParams, Nothing)
    End Sub
    
    ''' <summary>
    ''' Failures of the job check reach the caller only through the Error property of
    ''' ActivateJobCheckCompleted.
    ''' </summary>
    Public Overloads Sub ActivateJobCheckAsync(ByVal sessionId As String, ByVal triggInfoList() As TriggerInfo, ByVal cmdParams() As AMExtraCmdParam, ByVal userState As Object)
        If (Me.ActivateJobCheckOperationCompleted Is Nothing) Then
            Me.ActivateJobCheckOperationCompleted = AddressOf Me.OnActivateJobCheckOperationCompleted
        End If
        Me.InvokeAsync("ActivateJobCheck", New Object() {sessionId, triggInfoList, cmdParams}, Me.ActivateJobCheckOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateJobCheckOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateJobCheckCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Void operation, so AsyncCompletedEventArgs carries just error, cancel flag and user
            ' state.
            RaiseEvent ActivateJobCheckCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The return value is read from an element named arrayOfImages whose items are props elements.
    ''' The three Long arguments are sent as xs:long and are not checked here, so rules such as a
    ''' non-negative index are left to the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSImages2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfImages As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfImages", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("props", IsNullable:=false)> OSImageProperties()
        ' For a wrapped response, Invoke puts the deserialized return value at index 0 of the
        ' result array. There are no out parameters, so nothing else follows it.
        Dim results() As Object = Me.Invoke("GetOSImages2", New Object() {sessionId, listHandle, index, noOfImages})
        ' A nil arrayOfImages element yields Nothing, so callers must check for Nothing as well as
        ' for an empty array before iterating.
        Return CType(results(0),OSImageProperties())
    End Function
    
    Public Function BeginGetOSImages2(ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfImages As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The four values are boxed into the array in the same order as GetOSImages2 declares
        ' them.
        Return Me.BeginInvoke("GetOSImages2", New Object() {sessionId, listHandle, index, noOfImages}, callback, asyncState)
    End Function
    
    Public Function EndGetOSImages2(ByVal asyncResult As System.IAsyncResult) As OSImageProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke returns the same layout as Invoke, so index 0 is the image array.
        Return CType(results(0),OSImageProperties())
    End Function
    
    Public Overloads Sub GetOSImages2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfImages As Long)
        ' Delegates with Nothing as userState.
        Me.GetOSImages2Async(sessionId, listHandle, index, noOfImages, Nothing)
    End Sub
    
    Public Overloads Sub GetOSImages2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfImages As Long, ByVal userState As Object)
        If (Me.GetOSImages2OperationCompleted Is Nothing) Then
            Me.GetOSImages2OperationCompleted = AddressOf Me.OnGetOSImages2OperationCompleted
        End If
        ' The returned images are not available here; they arrive with the completion event.
        Me.InvokeAsync("GetOSImages2", New Object() {sessionId, listHandle, index, noOfImages}, Me.GetOSImages2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSImages2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOSImages2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the unlink operations, the whole Results array is passed so the typed event
            ' args can expose the returned images.
            RaiseEvent GetOSImages2Completed(Me, New GetOSImages2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The response child is named GetUnitGroupComputerMembersReturn rather than after this method,
    ''' and its items are computerPropertiesArray elements read as ComputerProperties2. The name
    ''' string passed to Invoke must still end in 3, because that is the method Invoke looks up.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroupComputerMembers3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfComputers As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitGroupComputerMembersReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("computerPropertiesArray", IsNullable:=false)> ComputerProperties2()
        ' The paging values are passed through as given, with no range check on this side.
        Dim results() As Object = Me.Invoke("GetUnitGroupComputerMembers3", New Object() {sessionId, listHandle, index, noOfComputers})
        ' Index 0 is the member array. It may be Nothing because the return element is nullable.
        Return CType(results(0),ComputerProperties2())
    End Function
    
    Public Function BeginGetUnitGroupComputerMembers3(ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfComputers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match GetUnitGroupComputerMembers3 exactly.
        Return Me.BeginInvoke("GetUnitGroupComputerMembers3", New Object() {sessionId, listHandle, index, noOfComputers}, callback, asyncState)
    End Function
    
    Public Function EndGetUnitGroupComputerMembers3(ByVal asyncResult As System.IAsyncResult) As ComputerProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Rethrows any fault before the cast is reached.
        Return CType(results(0),ComputerProperties2())
    End Function
    
    Public Overloads Sub GetUnitGroupComputerMembers3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfComputers As Long)
        ' Delegates with Nothing as userState.
        Me.GetUnitGroupComputerMembers3Async(sessionId, listHandle, index, noOfComputers, Nothing)
    End Sub
    
    Public Overloads Sub GetUnitGroupComputerMembers3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfComputers As Long, ByVal userState As Object)
        If (Me.GetUnitGroupComputerMembers3OperationCompleted Is Nothing) Then
            Me.GetUnitGroupComputerMembers3OperationCompleted = AddressOf Me.OnGetUnitGroupComputerMembers3OperationCompleted
        End If
        ' Returns at once; the member array is delivered through
        ' GetUnitGroupComputerMembers3Completed.
        Me.InvokeAsync("GetUnitGroupComputerMembers3", New Object() {sessionId, listHandle, index, noOfComputers}, Me.GetUnitGroupComputerMembers3OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitGroupComputerMembers3OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnitGroupComputerMembers3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full Results array is handed on so the typed args can expose the returned
            ' computers.
            RaiseEvent GetUnitGroupComputerMembers3Completed(Me, New GetUnitGroupComputerMembers3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute order differs from GetOSImages2, but the effect is the same: an
    ''' arrayOfOSIMTargets wrapper holding props items.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSIMTargets2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfOSIMTargets As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("props", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("arrayOfOSIMTargets", IsNullable:=true)> OSIMTargetProperties()
        ' Arguments go in declared order: sessionId, listHandle, index, noOfOSIMTargets.
        Dim results() As Object = Me.Invoke("GetOSIMTargets2", New Object() {sessionId, listHandle, index, noOfOSIMTargets})
        ' May return Nothing when the service sends a nil arrayOfOSIMTargets.
        Return CType(results(0),OSIMTargetProperties())
    End Function
    
    Public Function BeginGetOSIMTargets2(ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfOSIMTargets As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument layout as the blocking call.
        Return Me.BeginInvoke("GetOSIMTargets2", New Object() {sessionId, listHandle, index, noOfOSIMTargets}, callback, asyncState)
    End Function
    
    Public Function EndGetOSIMTargets2(ByVal asyncResult As System.IAsyncResult) As OSIMTargetProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the target array, as in the synchronous path.
        Return CType(results(0),OSIMTargetProperties())
    End Function
    
    Public Overloads Sub GetOSIMTargets2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfOSIMTargets As Long)
        ' Delegates with Nothing as userState.
        Me.GetOSIMTargets2Async(sessionId, listHandle, index, noOfOSIMTargets, Nothing)
    End Sub
    
    Public Overloads Sub GetOSIMTargets2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal index As Long, ByVal noOfOSIMTargets As Long, ByVal userState As Object)
        If (Me.GetOSIMTargets2OperationCompleted Is Nothing) Then
            Me.GetOSIMTargets2OperationCompleted = AddressOf Me.OnGetOSIMTargets2OperationCompleted
        End If
        ' Errors arrive in the completion event, not as exceptions from this call.
        Me.InvokeAsync("GetOSIMTargets2", New Object() {sessionId, listHandle, index, noOfOSIMTargets}, Me.GetOSIMTargets2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSIMTargets2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOSIMTargets2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed whole so handlers can read the target array from the typed args.
            RaiseEvent GetOSIMTargets2Completed(Me, New GetOSIMTargets2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Boolean is read from an isIntegrationEnabled element. It is not marked nullable, so a
    ''' successful call yields True or False rather than Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsServiceDeskIntegrationEnabled(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("isIntegrationEnabled")> Boolean
        Dim results() As Object = Me.Invoke("IsServiceDeskIntegrationEnabled", New Object() {sessionId})
        ' results(0) holds a boxed Boolean, so CType unboxes it. A fault raises an exception
        ' inside Invoke before this line is reached.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginIsServiceDeskIntegrationEnabled(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request carries only the session id.
        Return Me.BeginInvoke("IsServiceDeskIntegrationEnabled", New Object() {sessionId}, callback, asyncState)
    End Function
    
    Public Function EndIsServiceDeskIntegrationEnabled(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unboxing as the blocking call; any failure is rethrown by EndInvoke first.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub IsServiceDeskIntegrationEnabledAsync(ByVal sessionId As String)
        ' Delegates with Nothing as userState.
        Me.IsServiceDeskIntegrationEnabledAsync(sessionId, Nothing)
    End Sub
    
    Public Overloads Sub IsServiceDeskIntegrationEnabledAsync(ByVal sessionId As String, ByVal userState As Object)
        If (Me.IsServiceDeskIntegrationEnabledOperationCompleted Is Nothing) Then
            Me.IsServiceDeskIntegrationEnabledOperationCompleted = AddressOf Me.OnIsServiceDeskIntegrationEnabledOperationCompleted
        End If
        ' The flag is delivered through IsServiceDeskIntegrationEnabledCompleted; this method
        ' returns before the reply exists.
        Me.InvokeAsync("IsServiceDeskIntegrationEnabled", New Object() {sessionId}, Me.IsServiceDeskIntegrationEnabledOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsServiceDeskIntegrationEnabledOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsServiceDeskIntegrationEnabledCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed so the typed args can expose the Boolean flag.
            RaiseEvent IsServiceDeskIntegrationEnabledCompleted(Me, New IsServiceDeskIntegrationEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The returned URL comes from a nullable requestURL element, so Nothing is a possible result
    ''' when the service sends nil.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetServiceDeskRequestURLForContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String) As <System.Xml.Serialization.XmlElementAttribute("requestURL", IsNullable:=true)> String
        ' Two string arguments, in declared order: sessionId, then softwareJobContainerId.
        Dim results() As Object = Me.Invoke("GetServiceDeskRequestURLForContainer", New Object() {sessionId, softwareJobContainerId})
        ' Index 0 is the URL string, or Nothing for a nil element.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginGetServiceDeskRequestURLForContainer(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two arguments as the blocking call.
        Return Me.BeginInvoke("GetServiceDeskRequestURLForContainer", New Object() {sessionId, softwareJobContainerId}, callback, asyncState)
    End Function
    
    Public Function EndGetServiceDeskRequestURLForContainer(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any failure is rethrown by EndInvoke before the cast.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetServiceDeskRequestURLForContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String)
        ' Delegates with Nothing as userState.
        Me.GetServiceDeskRequestURLForContainerAsync(sessionId, softwareJobContainerId, Nothing)
    End Sub
    
    Public Overloads Sub GetServiceDeskRequestURLForContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal userState As Object)
        If (Me.GetServiceDeskRequestURLForContainerOperationCompleted Is Nothing) Then
            Me.GetServiceDeskRequestURLForContainerOperationCompleted = AddressOf Me.OnGetServiceDeskRequestURLForContainerOperationCompleted
        End If
        ' The URL arrives through GetServiceDeskRequestURLForContainerCompleted.
        Me.InvokeAsync("GetServiceDeskRequestURLForContainer", New Object() {sessionId, softwareJobContainerId}, Me.GetServiceDeskRequestURLForContainerOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetServiceDeskRequestURLForContainerOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetServiceDeskRequestURLForContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed so the typed args can expose the URL.
            RaiseEvent GetServiceDeskRequestURLForContainerCompleted(Me, New GetServiceDeskRequestURLForContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ResponseElementName overrides the default wrapper name CreateSoftwareJobContainer4Response,
    ''' so the reply is expected in a CreateSoftwareJobContainerResponse4 element instead.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateSoftwareJobContainerResponse4", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwareJobContainer4(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal jobContainer As CreateSoftwareJobContainerProperties4) As <System.Xml.Serialization.XmlElementAttribute("softwareJobContainerId", IsNullable:=true)> String
        ' jobContainer is serialized as one element holding the members of
        ' CreateSoftwareJobContainerProperties4. Passing Nothing sends it as nil rather than
        ' leaving it out.
        Dim results() As Object = Me.Invoke("CreateSoftwareJobContainer4", New Object() {sessionId, jobContainer})
        ' Index 0 is the new container's id string. It may be Nothing because the
        ' softwareJobContainerId element is nullable.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateSoftwareJobContainer4(ByVal sessionId As String, ByVal jobContainer As CreateSoftwareJobContainerProperties4, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two arguments as the blocking call, in the same order.
        Return Me.BeginInvoke("CreateSoftwareJobContainer4", New Object() {sessionId, jobContainer}, callback, asyncState)
    End Function
    
    Public Function EndCreateSoftwareJobContainer4(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke rethrows any fault, so reaching the cast means the container id was returned.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateSoftwareJobContainer4Async(ByVal sessionId As String, ByVal jobContainer As CreateSoftwareJobContainerProperties4)
        ' Delegates with Nothing as userState.
        Me.CreateSoftwareJobContainer4Async(sessionId, jobContainer, Nothing)
    End Sub
    
    Public Overloads Sub CreateSoftwareJobContainer4Async(ByVal sessionId As String, ByVal jobContainer As CreateSoftwareJobContainerProperties4, ByVal userState As Object)
        ' Same lazy, one-time creation of the cached callback as the other Async methods.
        If (Me.CreateSoftwareJobContainer4OperationCompleted Is Nothing) Then
            Me.CreateSoftwareJobContainer4OperationCompleted = AddressOf Me.OnCreateSoftwareJobContainer4OperationCompleted
        End If
        ' Nothing is returned here. The new container id is available only once the call completes
        ' and the callback runs.
        Me.InvokeAsync("CreateSoftwareJobContainer4", New Object() {sessionId, jobContainer}, Me.CreateSoftwareJobContainer4OperationCompleted, userState)
    End Sub
    
End Class
