' Client-side SOAP calls that list, read and create software package procedures on a remote DSM
' web service. Each operation comes in three forms: a blocking call, a Begin/End pair built on
' IAsyncResult, and an event-based Async overload that reports through a Completed event. Every
' form packs its arguments, in declaration order, into an Object array and hands it with the
' operation name to the inherited Invoke, BeginInvoke or InvokeAsync. The reply comes back as an
' Object array with the return value at index 0 and, for the paged lists, the total count at index
' 1. Event-based calls share per-operation delegate fields, created on first use, that route
' completion into a private handler which raises the typed event.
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
    Public Function GetSoftwarePackageProcedureList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByRef totalNumProcs As Integer) As <System.Xml.Serialization.XmlArrayAttribute("getSoftwarePackageProcedures", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties5()
        ' The array order must match the method's in-parameters, because the framework serializes
        ' the request by position against this method's reflected signature. totalNumProcs is left
        ' out because it is output-only and arrives only in the response.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureList2", New Object() {sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired, index, numProcsRequired})
        ' The response array holds the returned procedures at index 0 and the count at index 1.
        ' CType turns a Nothing entry into 0, so a missing count reads as zero rather than
        ' throwing.
        totalNumProcs = CType(results(1),Integer)
        ' The return array is declared nullable, so a nil reply gives Nothing rather than an empty
        ' array; check for Nothing before reading Length. Comparing Length with totalNumProcs, for
        ' example 50 received against 120 total, shows the array holds only part of the set.
        Return CType(results(0),SoftwarePackageProcedureProperties5())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedureList2(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns at once. The IAsyncResult must
        ' later go to EndGetSoftwarePackageProcedureList2 on this same proxy to obtain both the
        ' array and the count.
        Return Me.BeginInvoke("GetSoftwarePackageProcedureList2", New Object() {sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired, index, numProcsRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedureList2(ByVal asyncResult As System.IAsyncResult, ByRef totalNumProcs As Integer) As SoftwarePackageProcedureProperties5()
        ' EndInvoke waits for the call to finish and rethrows any SOAP fault or transport error
        ' raised during it, so the assignments below run only on success.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the blocking reply: index 1 is the total, and index 0 is the procedure
        ' array.
        totalNumProcs = CType(results(1),Integer)
        Return CType(results(0),SoftwarePackageProcedureProperties5())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureList2Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long)
        ' Passes Nothing as the user state, so completions started through this overload cannot be
        ' told apart by UserState in an event handler.
        Me.GetSoftwarePackageProcedureList2Async(sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired, index, numProcsRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureList2Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByVal userState As Object)
        ' The completion delegate is built once per proxy instance and kept in this field, so
        ' later calls reuse it instead of allocating a new delegate each time.
        If (Me.GetSoftwarePackageProcedureList2OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureList2OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureList2OperationCompleted
        End If
        ' Returns immediately; the result arrives later through the cached delegate as
        ' InvokeCompletedEventArgs carrying Results, Error, Cancelled and the userState given
        ' here.
        Me.InvokeAsync("GetSoftwarePackageProcedureList2", New Object() {sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired, index, numProcsRequired}, Me.GetSoftwarePackageProcedureList2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an event-based GetSoftwarePackageProcedureList2 call finishes and converts the
    ''' framework's completion arguments into this operation's own event arguments.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedureList2OperationCompleted(ByVal arg As Object)
        ' Tests the event's implicit backing field, so no event arguments are built when nobody
        ' has subscribed. Results are passed along even when Error is set or the call was
        ' cancelled.
        If (Not (Me.GetSoftwarePackageProcedureList2CompletedEvent) Is Nothing) Then
            ' The framework delivers its completion data as a plain Object, hence the cast; an
            ' argument of any other type would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Under the event-based pattern used by InvokeAsync, subscribers run on the
            ' synchronization context captured when the call started, such as a forms UI thread.
            RaiseEvent GetSoftwarePackageProcedureList2Completed(Me, New GetSoftwarePackageProcedureList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageProcedureResponse5", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedure5(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageProcedureReturn", IsNullable:=true)> SoftwarePackageProcedureProperties5
        ' The attribute names the response wrapper element explicitly instead of using the default
        ' operation name plus Response, so the reply is read from that element.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedure5", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired})
        ' There is only one return value here, at index 0. A nil reply element becomes Nothing,
        ' which a caller must handle before reading properties.
        Return CType(results(0),SoftwarePackageProcedureProperties5)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedure5(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the single-procedure read. The handle it returns belongs to this
        ' proxy and must be finished with EndGetSoftwarePackageProcedure5.
        Return Me.BeginInvoke("GetSoftwarePackageProcedure5", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedure5(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties5
        ' Blocks until the reply is in and rethrows any error from the call before the cast runs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureProperties5)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedure5Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2)
        ' Delegates with a Nothing user state to the overload below.
        Me.GetSoftwarePackageProcedure5Async(sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedure5Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal userState As Object)
        ' The delegate is created lazily once and then shared by every
        ' GetSoftwarePackageProcedure5Async call on this instance.
        If (Me.GetSoftwarePackageProcedure5OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedure5OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedure5OperationCompleted
        End If
        ' The three arguments go in the same order as in the blocking call. Completion goes
        ' through the cached delegate to the handler below.
        Me.InvokeAsync("GetSoftwarePackageProcedure5", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, Me.GetSoftwarePackageProcedure5OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges framework completion to the GetSoftwarePackageProcedure5Completed event.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedure5OperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is attached.
        If (Not (Me.GetSoftwarePackageProcedure5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel with Results, so a subscriber must check them before
            ' reading the procedure.
            RaiseEvent GetSoftwarePackageProcedure5Completed(Me, New GetSoftwarePackageProcedure5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureGroupProcedureList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal propsRequried As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByRef totalNumProcs As Integer) As <System.Xml.Serialization.XmlArrayAttribute("procedureProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties5()
        ' Same paged shape as the package list call, but keyed by a procedure group id. The
        ' parameter name propsRequried becomes the request element name on the wire, since no
        ' other name is given, so renaming it would change the XML sent.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureGroupProcedureList2", New Object() {sessionId, softwarePackageProcedureGroupId, propsRequried, index, numProcsRequired})
        ' The group's total count is taken from index 1. A Nothing entry becomes 0 through CType.
        totalNumProcs = CType(results(1),Integer)
        ' Nothing comes back when the reply array is nil; otherwise each element was read from a
        ' softwarePackageProcedurePropertiesArray item.
        Return CType(results(0),SoftwarePackageProcedureProperties5())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedureGroupProcedureList2(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal propsRequried As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must have the same five entries in the same order as the blocking
        ' call; the count comes back only from the matching End call.
        Return Me.BeginInvoke("GetSoftwarePackageProcedureGroupProcedureList2", New Object() {sessionId, softwarePackageProcedureGroupId, propsRequried, index, numProcsRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedureGroupProcedureList2(ByVal asyncResult As System.IAsyncResult, ByRef totalNumProcs As Integer) As SoftwarePackageProcedureProperties5()
        ' Waits on the IAsyncResult from BeginGetSoftwarePackageProcedureGroupProcedureList2 and
        ' rethrows any call error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The count is assigned before the array is returned, matching the blocking form.
        totalNumProcs = CType(results(1),Integer)
        Return CType(results(0),SoftwarePackageProcedureProperties5())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureGroupProcedureList2Async(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal propsRequried As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long)
        ' Uses Nothing as user state, like the other short Async overloads.
        Me.GetSoftwarePackageProcedureGroupProcedureList2Async(sessionId, softwarePackageProcedureGroupId, propsRequried, index, numProcsRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureGroupProcedureList2Async(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal propsRequried As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByVal userState As Object)
        ' Caches the completion delegate on first use so every later async group listing shares
        ' it.
        If (Me.GetSoftwarePackageProcedureGroupProcedureList2OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureGroupProcedureList2OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureGroupProcedureList2OperationCompleted
        End If
        ' The argument order must stay in step with the blocking call, because all three forms map
        ' to the same wire operation.
        Me.InvokeAsync("GetSoftwarePackageProcedureGroupProcedureList2", New Object() {sessionId, softwarePackageProcedureGroupId, propsRequried, index, numProcsRequired}, Me.GetSoftwarePackageProcedureGroupProcedureList2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts framework completion data into
    ''' GetSoftwarePackageProcedureGroupProcedureList2CompletedEventArgs for subscribers.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedureGroupProcedureList2OperationCompleted(ByVal arg As Object)
        ' Event arguments are built only when a handler is attached.
        If (Not (Me.GetSoftwarePackageProcedureGroupProcedureList2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results still holds both the array and the count, so the event-args type can expose
            ' the total as well.
            RaiseEvent GetSoftwarePackageProcedureGroupProcedureList2Completed(Me, New GetSoftwarePackageProcedureGroupProcedureList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageProcedureGroupSoftwarePackageProceduresResponse4", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageProcedureGroupSoftwarePackageProceduresReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties5()
        ' listHandle and the count are plain Long values with no nullable marking, so they are
        ' always sent. Unlike the paged calls, the reply carries no total, only the array at index
        ' 0.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures})
        ' The reply wrapper uses the element name given in the attribute, and a nil array gives
        ' Nothing.
        Return CType(results(0),SoftwarePackageProcedureProperties5())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedureGroupSoftwarePackageProcedures4(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the handle-based fetch without blocking; finish it with
        ' EndGetSoftwarePackageProcedureGroupSoftwarePackageProcedures4.
        Return Me.BeginInvoke("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedureGroupSoftwarePackageProcedures4(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties5()
        ' Blocks for the reply and rethrows any fault from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Only index 0 is read, because this operation returns nothing else.
        Return CType(results(0),SoftwarePackageProcedureProperties5())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long)
        ' Forwards with no user state.
        Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4Async(sessionId, listHandle, noOfSoftwarePackageProcedures, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal userState As Object)
        ' The delegate is built once and reused by every later call on the same proxy.
        If (Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureGroupSoftwarePackageProcedures4OperationCompleted
        End If
        ' Completion is reported through the handler below rather than a return value.
        Me.InvokeAsync("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns generic completion data into this operation's typed event arguments.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedureGroupSoftwarePackageProcedures4OperationCompleted(ByVal arg As Object)
        ' Does nothing when the event has no subscribers.
        If (Not (Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded unchanged for the subscriber to inspect.
            RaiseEvent GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4Completed(Me, New GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackageProcedure5(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal procedureProperties As CreateSoftwarePackageProcedureProperties5) As <System.Xml.Serialization.XmlElementAttribute("procedureId", IsNullable:=true)> String
        ' String and object arguments marked IsNullable are sent as nil elements when Nothing, not
        ' omitted. The reply carries the new procedure's id, read from the procedureId element.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackageProcedure5", New Object() {sessionId, softwarePackageId, procedureProperties})
        ' Index 0 is the id string, which is Nothing if the reply element was nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwarePackageProcedure5(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal procedureProperties As CreateSoftwarePackageProcedureProperties5, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking create. The id is available only through EndCreateSoftwarePackageProcedure5
        ' with this handle.
        Return Me.BeginInvoke("CreateSoftwarePackageProcedure5", New Object() {sessionId, softwarePackageId, procedureProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwarePackageProcedure5(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any server fault from the create before the id is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackageProcedure5Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal procedureProperties As CreateSoftwarePackageProcedureProperties5)
        ' Forwards with a Nothing user state.
        Me.CreateSoftwarePackageProcedure5Async(sessionId, softwarePackageId, procedureProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackageProcedure5Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal procedureProperties As CreateSoftwarePackageProcedureProperties5, ByVal userState As Object)
        ' The delegate is lazily cached so that repeated async creates share one delegate.
        If (Me.CreateSoftwarePackageProcedure5OperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageProcedure5OperationCompleted = AddressOf Me.OnCreateSoftwarePackageProcedure5OperationCompleted
        End If
        ' Returns before the server has created anything; the id arrives later in the Completed
        ' event.
        Me.InvokeAsync("CreateSoftwarePackageProcedure5", New Object() {sessionId, softwarePackageId, procedureProperties}, Me.CreateSoftwarePackageProcedure5OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CreateSoftwarePackageProcedure5Completed with the framework's results, error, cancel
    ''' flag and user state.
    ''' </summary>
    Private Sub OnCreateSoftwarePackageProcedure5OperationCompleted(ByVal arg As Object)
        ' No arguments are built when nobody listens.
        If (Not (Me.CreateSoftwarePackageProcedure5CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed create still raises the event, with Error set, so subscribers must check it
            ' before using the id.
            RaiseEvent CreateSoftwarePackageProcedure5Completed(Me, New CreateSoftwarePackageProcedure5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateAddedSoftwarePackageProcedure4(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties5, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sourcePath As String) As <System.Xml.Serialization.XmlElementAttribute("softwarePackageProcedureUUID", IsNullable:=true)> String
        ' Beyond the regular create parameters this operation also sends sourcePath. The reply id
        ' is read from the softwarePackageProcedureUUID element rather than procedureId.
        Dim results() As Object = Me.Invoke("CreateAddedSoftwarePackageProcedure4", New Object() {sessionId, softwarePackageId, softwarePackageProcedureProperties, sourcePath})
        ' The new procedure's identifier comes from index 0, and a nil reply gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateAddedSoftwarePackageProcedure4(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties5, ByVal sourcePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The four arguments go in the same order as the blocking call; finish with
        ' EndCreateAddedSoftwarePackageProcedure4.
        Return Me.BeginInvoke("CreateAddedSoftwarePackageProcedure4", New Object() {sessionId, softwarePackageId, softwarePackageProcedureProperties, sourcePath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateAddedSoftwarePackageProcedure4(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until done and rethrows any call error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateAddedSoftwarePackageProcedure4Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties5, ByVal sourcePath As String)
        ' Supplies Nothing as user state.
        Me.CreateAddedSoftwarePackageProcedure4Async(sessionId, softwarePackageId, softwarePackageProcedureProperties, sourcePath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateAddedSoftwarePackageProcedure4Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties5, ByVal sourcePath As String, ByVal userState As Object)
        ' Built once on first use, then reused by later async calls on this proxy.
        If (Me.CreateAddedSoftwarePackageProcedure4OperationCompleted Is Nothing) Then
            Me.CreateAddedSoftwarePackageProcedure4OperationCompleted = AddressOf Me.OnCreateAddedSoftwarePackageProcedure4OperationCompleted
        End If
        ' Results are delivered later through the handler below.
        Me.InvokeAsync("CreateAddedSoftwarePackageProcedure4", New Object() {sessionId, softwarePackageId, softwarePackageProcedureProperties, sourcePath}, Me.CreateAddedSoftwarePackageProcedure4OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges completion of CreateAddedSoftwarePackageProcedure4 to its typed event.
    ''' </summary>
    Private Sub OnCreateAddedSoftwarePackageProcedure4OperationCompleted(ByVal arg As Object)
        ' The check on the backing field avoids building arguments with no listener.
        If (Not (Me.CreateAddedSoftwarePackageProcedure4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed through unchanged.
            RaiseEvent CreateAddedSoftwarePackageProcedure4Completed(Me, New CreateAddedSoftwarePackageProcedure4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateAddedProcedureWithNewFiles(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal basedOnProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal procedureProperties As CreateAddedProcedureWithNewFilesProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sourcePath As String, ByVal sourceOnManager As Boolean) As <System.Xml.Serialization.XmlElementAttribute("procedureId", IsNullable:=true)> String
        ' sourceOnManager is a Boolean, so it is always sent as true or false. The string and
        ' properties arguments may be Nothing and are then sent as nil elements. The new id is
        ' read from the procedureId element.
        Dim results() As Object = Me.Invoke("CreateAddedProcedureWithNewFiles", New Object() {sessionId, softwarePackageId, basedOnProcedureId, procedureProperties, sourcePath, sourceOnManager})
        ' Returns the new procedure's id, or Nothing if the reply element was nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateAddedProcedureWithNewFiles(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal basedOnProcedureId As String, ByVal procedureProperties As CreateAddedProcedureWithNewFilesProperties, ByVal sourcePath As String, ByVal sourceOnManager As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form with the same six arguments in the same order; the id comes back only
        ' through EndCreateAddedProcedureWithNewFiles.
        Return Me.BeginInvoke("CreateAddedProcedureWithNewFiles", New Object() {sessionId, softwarePackageId, basedOnProcedureId, procedureProperties, sourcePath, sourceOnManager}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateAddedProcedureWithNewFiles(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for completion and rethrows any fault from the call before the cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Single return value at index 0, as for the other create operations.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateAddedProcedureWithNewFilesAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal basedOnProcedureId As String, ByVal procedureProperties As CreateAddedProcedureWithNewFilesProperties, ByVal sourcePath As String, ByVal sourceOnManager As Boolean)
        ' Forwards every argument unchanged and adds a Nothing user state.
        Me.CreateAddedProcedureWithNewFilesAsync(sessionId, softwarePackageId, basedOnProcedureId, procedureProperties, sourcePath, sourceOnManager, Nothing)
    End Sub
    
End Class
