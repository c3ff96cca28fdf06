' Client-side SOAP calls that create, update and delete software policies and unit groups on the
' remote management service, addressed either by id or by name. Most operations come in three
' forms: a blocking call that sends the request through Invoke and casts the first returned value,
' a Begin/End pair for the IAsyncResult pattern, and an event-based Async form that reports
' through a Completed event. Every form passes the operation name as a string, and the base
' protocol uses that name to find the SOAP attributes on the blocking method of that name, so the
' name and the argument order in each object array must match that method's declaration. The
' event-based forms each keep one lazily created callback per operation, which converts the base
' class's completion data into the matching event arguments.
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
    Public Overloads Sub CreateSoftwarePolicy2Async(ByVal sessionId As String, ByVal unitGroupId As String, ByVal createSoftwarePolicyProperties2 As CreateSoftwarePolicyProperties2)
        ' Passes Nothing as userState and leaves the work to the four-argument overload. Without a
        ' state object, this call cannot later be told apart from other pending calls, for example
        ' when cancelling.
        Me.CreateSoftwarePolicy2Async(sessionId, unitGroupId, createSoftwarePolicyProperties2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePolicy2Async(ByVal sessionId As String, ByVal unitGroupId As String, ByVal createSoftwarePolicyProperties2 As CreateSoftwarePolicyProperties2, ByVal userState As Object)
        ' The callback delegate is created on first use and stored in the field, so every later
        ' call of this operation reuses that one delegate instead of allocating a new one.
        If (Me.CreateSoftwarePolicy2OperationCompleted Is Nothing) Then
            Me.CreateSoftwarePolicy2OperationCompleted = AddressOf Me.OnCreateSoftwarePolicy2OperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the base class calls the stored
        ' delegate with an InvokeCompletedEventArgs, on the synchronization context captured at
        ' this call where one exists, such as a UI thread.
        Me.InvokeAsync("CreateSoftwarePolicy2", New Object() {sessionId, unitGroupId, createSoftwarePolicyProperties2}, Me.CreateSoftwarePolicy2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion data and raises CreateSoftwarePolicy2Completed from it.
    ''' arg is cast to InvokeCompletedEventArgs, the type InvokeAsync hands to its callback.
    ''' </summary>
    Private Sub OnCreateSoftwarePolicy2OperationCompleted(ByVal arg As Object)
        ' CreateSoftwarePolicy2CompletedEvent is the event's backing delegate; Not applies to the
        ' whole Is test. When no handler is attached, the field is Nothing and the outcome,
        ' including any error, is dropped without notice.
        If (Not (Me.CreateSoftwarePolicy2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the reply's values so the event arguments can expose the returned
            ' value. Error is set instead when the call failed, and Cancelled is set when the call
            ' was cancelled.
            RaiseEvent CreateSoftwarePolicy2Completed(Me, New CreateSoftwarePolicy2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSoftwarePolicyResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePolicy2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwarePolicyProperties2 As SetSoftwarePolicyProperties2)
        ' Blocks until the reply arrives; a SOAP fault is raised as a SoapException.
        ' ResponseElementName makes the reply wrapper expected as SetSoftwarePolicyResponse2
        ' rather than the default SetSoftwarePolicy2Response. Because of IsNullable, a Nothing
        ' argument is sent as an element marked xsi:nil instead of being left out. No value is
        ' read from the reply.
        Me.Invoke("SetSoftwarePolicy2", New Object() {sessionId, softwarePolicyId, setSoftwarePolicyProperties2})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwarePolicy2(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal setSoftwarePolicyProperties2 As SetSoftwarePolicyProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Has no SOAP attributes of its own: the name string makes BeginInvoke use the metadata of
        ' SetSoftwarePolicy2, so renaming either one breaks the call. The returned IAsyncResult
        ' must later be passed to EndSetSoftwarePolicy2.
        Return Me.BeginInvoke("SetSoftwarePolicy2", New Object() {sessionId, softwarePolicyId, setSoftwarePolicyProperties2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwarePolicy2(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke waits for completion if needed and rethrows any failure from the call. It must
        ' still be called even though no value comes back, or errors go unseen.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePolicy2Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal setSoftwarePolicyProperties2 As SetSoftwarePolicyProperties2)
        ' Same request as the four-argument overload, with no user state attached.
        Me.SetSoftwarePolicy2Async(sessionId, softwarePolicyId, setSoftwarePolicyProperties2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePolicy2Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal setSoftwarePolicyProperties2 As SetSoftwarePolicyProperties2, ByVal userState As Object)
        If (Me.SetSoftwarePolicy2OperationCompleted Is Nothing) Then
            Me.SetSoftwarePolicy2OperationCompleted = AddressOf Me.OnSetSoftwarePolicy2OperationCompleted
        End If
        ' The argument order matches the parameter list of SetSoftwarePolicy2, since the base
        ' class maps values to SOAP elements by position.
        Me.InvokeAsync("SetSoftwarePolicy2", New Object() {sessionId, softwarePolicyId, setSoftwarePolicyProperties2}, Me.SetSoftwarePolicy2OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwarePolicy2OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePolicy2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation returns nothing, so the plain AsyncCompletedEventArgs is used and
            ' Results is not passed on. Handlers must check Error before treating the update as
            ' done.
            RaiseEvent SetSoftwarePolicy2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePoliciesInUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, ByVal isRecursive As Boolean)
        ' No ResponseElementName is given, so the reply wrapper is expected under the default
        ' name, DeleteSoftwarePoliciesInUnitGroupResponse. isRecursive is a Boolean value type
        ' without IsNullable, so it is sent on every call; only the two strings can go out as nil.
        Me.Invoke("DeleteSoftwarePoliciesInUnitGroup", New Object() {sessionId, unitGroupId, isRecursive})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteSoftwarePoliciesInUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal isRecursive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Mirrors DeleteSoftwarePoliciesInUnitGroup. The three values must stay in the order of
        ' that method's parameters.
        Return Me.BeginInvoke("DeleteSoftwarePoliciesInUnitGroup", New Object() {sessionId, unitGroupId, isRecursive}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteSoftwarePoliciesInUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the delete; nothing else is returned.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePoliciesInUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal isRecursive As Boolean)
        Me.DeleteSoftwarePoliciesInUnitGroupAsync(sessionId, unitGroupId, isRecursive, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePoliciesInUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal isRecursive As Boolean, ByVal userState As Object)
        If (Me.DeleteSoftwarePoliciesInUnitGroupOperationCompleted Is Nothing) Then
            Me.DeleteSoftwarePoliciesInUnitGroupOperationCompleted = AddressOf Me.OnDeleteSoftwarePoliciesInUnitGroupOperationCompleted
        End If
        ' Same name string and argument order as the blocking DeleteSoftwarePoliciesInUnitGroup,
        ' whose attributes drive serialization.
        Me.InvokeAsync("DeleteSoftwarePoliciesInUnitGroup", New Object() {sessionId, unitGroupId, isRecursive}, Me.DeleteSoftwarePoliciesInUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwarePoliciesInUnitGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwarePoliciesInUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the other operations that return no value, only the error, the cancel flag
            ' and the user state reach the handler.
            RaiseEvent DeleteSoftwarePoliciesInUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateUnitGroupResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUnitGroup2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentUnitGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createUnitGroupProperties As CreateUnitGroupProperties2, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal computerUUIDS() As String, ByVal linkAllComputers As Boolean) As <System.Xml.Serialization.XmlElementAttribute("unitGroupId", IsNullable:=true)> String
        ' computerUUIDS is serialized as a wrapper element with each entry named stringElements.
        ' Because of IsNullable, a Nothing array is sent as nil, while an empty array becomes an
        ' empty wrapper. linkAllComputers is a value type and is sent on every call.
        Dim results() As Object = Me.Invoke("CreateUnitGroup2", New Object() {sessionId, parentUnitGroupId, createUnitGroupProperties, computerUUIDS, linkAllComputers})
        ' Invoke returns the reply's values in order. The return value, in the unitGroupId
        ' element, is the only one, so index 0 holds the new group's id. A nil element in the
        ' reply comes back as Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUnitGroup2(ByVal sessionId As String, ByVal parentUnitGroupId As String, ByVal createUnitGroupProperties As CreateUnitGroupProperties2, ByVal computerUUIDS() As String, ByVal linkAllComputers As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the SOAP metadata of CreateUnitGroup2, found by name. The five values keep that
        ' method's parameter order.
        Return Me.BeginInvoke("CreateUnitGroup2", New Object() {sessionId, parentUnitGroupId, createUnitGroupProperties, computerUUIDS, linkAllComputers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUnitGroup2(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke rethrows any failure and otherwise returns the same value array as Invoke, so
        ' the id is again at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUnitGroup2Async(ByVal sessionId As String, ByVal parentUnitGroupId As String, ByVal createUnitGroupProperties As CreateUnitGroupProperties2, ByVal computerUUIDS() As String, ByVal linkAllComputers As Boolean)
        Me.CreateUnitGroup2Async(sessionId, parentUnitGroupId, createUnitGroupProperties, computerUUIDS, linkAllComputers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateUnitGroup2Async(ByVal sessionId As String, ByVal parentUnitGroupId As String, ByVal createUnitGroupProperties As CreateUnitGroupProperties2, ByVal computerUUIDS() As String, ByVal linkAllComputers As Boolean, ByVal userState As Object)
        If (Me.CreateUnitGroup2OperationCompleted Is Nothing) Then
            Me.CreateUnitGroup2OperationCompleted = AddressOf Me.OnCreateUnitGroup2OperationCompleted
        End If
        ' The callback delegate is shared by every pending CreateUnitGroup2Async call on this
        ' instance; userState is what tells their completions apart.
        Me.InvokeAsync("CreateUnitGroup2", New Object() {sessionId, parentUnitGroupId, createUnitGroupProperties, computerUUIDS, linkAllComputers}, Me.CreateUnitGroup2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateUnitGroup2OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateUnitGroup2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed so that the event arguments can hand back the id found at position
            ' 0.
            RaiseEvent CreateUnitGroup2Completed(Me, New CreateUnitGroup2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateUnitGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUnitGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentUnitGroupName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesByName As CreateUnitGroupPropertiesByName, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal computerNames() As String, ByVal linkAllComputers As Boolean) As <System.Xml.Serialization.XmlElementAttribute("unitGroupId", IsNullable:=true)> String
        ' Same shape as CreateUnitGroup2, but the parent group and the computers are given by
        ' name. The reply wrapper is CreateUnitGroupResponseByName, and the new id still arrives
        ' in the unitGroupId element at index 0.
        Dim results() As Object = Me.Invoke("CreateUnitGroupByName", New Object() {sessionId, parentUnitGroupName, unitGroupPropertiesByName, computerNames, linkAllComputers})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUnitGroupByName(ByVal sessionId As String, ByVal parentUnitGroupName As String, ByVal unitGroupPropertiesByName As CreateUnitGroupPropertiesByName, ByVal computerNames() As String, ByVal linkAllComputers As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the SOAP metadata of CreateUnitGroupByName, found by name. computerNames keeps its
        ' stringElements item naming from there.
        Return Me.BeginInvoke("CreateUnitGroupByName", New Object() {sessionId, parentUnitGroupName, unitGroupPropertiesByName, computerNames, linkAllComputers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUnitGroupByName(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the new unit group's id from index 0, or rethrows the failure of the call.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUnitGroupByNameAsync(ByVal sessionId As String, ByVal parentUnitGroupName As String, ByVal unitGroupPropertiesByName As CreateUnitGroupPropertiesByName, ByVal computerNames() As String, ByVal linkAllComputers As Boolean)
        ' Same request as the six-argument overload, with no user state attached.
        Me.CreateUnitGroupByNameAsync(sessionId, parentUnitGroupName, unitGroupPropertiesByName, computerNames, linkAllComputers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateUnitGroupByNameAsync(ByVal sessionId As String, ByVal parentUnitGroupName As String, ByVal unitGroupPropertiesByName As CreateUnitGroupPropertiesByName, ByVal computerNames() As String, ByVal linkAllComputers As Boolean, ByVal userState As Object)
        If (Me.CreateUnitGroupByNameOperationCompleted Is Nothing) Then
            Me.CreateUnitGroupByNameOperationCompleted = AddressOf Me.OnCreateUnitGroupByNameOperationCompleted
        End If
        ' Argument order must match CreateUnitGroupByName, since values are matched to SOAP
        ' elements by position.
        Me.InvokeAsync("CreateUnitGroupByName", New Object() {sessionId, parentUnitGroupName, unitGroupPropertiesByName, computerNames, linkAllComputers}, Me.CreateUnitGroupByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateUnitGroupByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateUnitGroupByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When a handler is attached, the reply values are wrapped so that the id can be read
            ' from the event arguments. Without a handler, nothing is raised.
            RaiseEvent CreateUnitGroupByNameCompleted(Me, New CreateUnitGroupByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateSoftwarePolicyResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePolicyByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesForSoftwarePolicy As UnitGroupPropertiesForSoftwarePolicy, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSoftwarePolicyProperties2 As CreateSoftwarePolicyProperties2) As <System.Xml.Serialization.XmlElementAttribute("softwarePolicyId", IsNullable:=true)> String
        ' The target unit group is described by the unitGroupPropertiesForSoftwarePolicy object
        ' rather than passed as a separate id or name. The id of the created policy comes back in
        ' the softwarePolicyId element at index 0.
        Dim results() As Object = Me.Invoke("CreateSoftwarePolicyByName", New Object() {sessionId, unitGroupPropertiesForSoftwarePolicy, createSoftwarePolicyProperties2})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwarePolicyByName(ByVal sessionId As String, ByVal unitGroupPropertiesForSoftwarePolicy As UnitGroupPropertiesForSoftwarePolicy, ByVal createSoftwarePolicyProperties2 As CreateSoftwarePolicyProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the SOAP metadata of CreateSoftwarePolicyByName, found by name.
        Return Me.BeginInvoke("CreateSoftwarePolicyByName", New Object() {sessionId, unitGroupPropertiesForSoftwarePolicy, createSoftwarePolicyProperties2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwarePolicyByName(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the single returned value, the new policy's id, to String; a nil reply gives
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesForSoftwarePolicy As UnitGroupPropertiesForSoftwarePolicy, ByVal createSoftwarePolicyProperties2 As CreateSoftwarePolicyProperties2)
        Me.CreateSoftwarePolicyByNameAsync(sessionId, unitGroupPropertiesForSoftwarePolicy, createSoftwarePolicyProperties2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesForSoftwarePolicy As UnitGroupPropertiesForSoftwarePolicy, ByVal createSoftwarePolicyProperties2 As CreateSoftwarePolicyProperties2, ByVal userState As Object)
        If (Me.CreateSoftwarePolicyByNameOperationCompleted Is Nothing) Then
            Me.CreateSoftwarePolicyByNameOperationCompleted = AddressOf Me.OnCreateSoftwarePolicyByNameOperationCompleted
        End If
        ' Completion is reported through OnCreateSoftwarePolicyByNameOperationCompleted on the
        ' captured context, if any.
        Me.InvokeAsync("CreateSoftwarePolicyByName", New Object() {sessionId, unitGroupPropertiesForSoftwarePolicy, createSoftwarePolicyProperties2}, Me.CreateSoftwarePolicyByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwarePolicyByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePolicyByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed so that the event arguments can expose the policy id, and Error is
            ' set if the call failed.
            RaiseEvent CreateSoftwarePolicyByNameCompleted(Me, New CreateSoftwarePolicyByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSoftwarePolicyResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePolicyByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwarePolicyPropertiesByName As SetSoftwarePolicyPropertiesByName)
        ' Identifies the policy by softwarePolicyName instead of an id. The reply wrapper is
        ' expected as SetSoftwarePolicyResponseByName, and nothing is read from it.
        Me.Invoke("SetSoftwarePolicyByName", New Object() {sessionId, softwarePolicyName, setSoftwarePolicyPropertiesByName})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwarePolicyByName(ByVal sessionId As String, ByVal softwarePolicyName As String, ByVal setSoftwarePolicyPropertiesByName As SetSoftwarePolicyPropertiesByName, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the SOAP metadata of SetSoftwarePolicyByName, found by name. The three values keep
        ' that method's order.
        Return Me.BeginInvoke("SetSoftwarePolicyByName", New Object() {sessionId, softwarePolicyName, setSoftwarePolicyPropertiesByName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwarePolicyByName(ByVal asyncResult As System.IAsyncResult)
        ' Needed even though no value is returned, because it is where a failure of the call
        ' surfaces.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePolicyName As String, ByVal setSoftwarePolicyPropertiesByName As SetSoftwarePolicyPropertiesByName)
        Me.SetSoftwarePolicyByNameAsync(sessionId, softwarePolicyName, setSoftwarePolicyPropertiesByName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePolicyByNameAsync(ByVal sessionId As String, ByVal softwarePolicyName As String, ByVal setSoftwarePolicyPropertiesByName As SetSoftwarePolicyPropertiesByName, ByVal userState As Object)
        If (Me.SetSoftwarePolicyByNameOperationCompleted Is Nothing) Then
            Me.SetSoftwarePolicyByNameOperationCompleted = AddressOf Me.OnSetSoftwarePolicyByNameOperationCompleted
        End If
        ' A non-Nothing userState identifies this call among the pending calls of this instance.
        Me.InvokeAsync("SetSoftwarePolicyByName", New Object() {sessionId, softwarePolicyName, setSoftwarePolicyPropertiesByName}, Me.SetSoftwarePolicyByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwarePolicyByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePolicyByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No value is returned, so only the error, the cancel flag and the user state are
            ' forwarded.
            RaiseEvent SetSoftwarePolicyByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteSoftwarePoliciesInUnitGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePoliciesInUnitGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupName As String, ByVal isRecursive As Boolean)
        ' Unlike DeleteSoftwarePoliciesInUnitGroup, this operation names its reply wrapper
        ' explicitly, as DeleteSoftwarePoliciesInUnitGroupResponseByName. The unit group is given
        ' by name, and isRecursive is sent on every call.
        Me.Invoke("DeleteSoftwarePoliciesInUnitGroupByName", New Object() {sessionId, unitGroupName, isRecursive})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteSoftwarePoliciesInUnitGroupByName(ByVal sessionId As String, ByVal unitGroupName As String, ByVal isRecursive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the SOAP metadata of DeleteSoftwarePoliciesInUnitGroupByName, found by name.
        Return Me.BeginInvoke("DeleteSoftwarePoliciesInUnitGroupByName", New Object() {sessionId, unitGroupName, isRecursive}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteSoftwarePoliciesInUnitGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the delete.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePoliciesInUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupName As String, ByVal isRecursive As Boolean)
        Me.DeleteSoftwarePoliciesInUnitGroupByNameAsync(sessionId, unitGroupName, isRecursive, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePoliciesInUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupName As String, ByVal isRecursive As Boolean, ByVal userState As Object)
        If (Me.DeleteSoftwarePoliciesInUnitGroupByNameOperationCompleted Is Nothing) Then
            Me.DeleteSoftwarePoliciesInUnitGroupByNameOperationCompleted = AddressOf Me.OnDeleteSoftwarePoliciesInUnitGroupByNameOperationCompleted
        End If
        ' Argument order matches DeleteSoftwarePoliciesInUnitGroupByName, since values are mapped
        ' to SOAP elements by position.
        Me.InvokeAsync("DeleteSoftwarePoliciesInUnitGroupByName", New Object() {sessionId, unitGroupName, isRecursive}, Me.DeleteSoftwarePoliciesInUnitGroupByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwarePoliciesInUnitGroupByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwarePoliciesInUnitGroupByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the error, the cancel flag and the user state reach the handler; without a
            ' handler, the outcome is dropped.
            RaiseEvent DeleteSoftwarePoliciesInUnitGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="ImportSoftwarePackageResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ImportSoftwarePackageByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal importSoftwarePackagePropertiesByName As ImportSoftwarePackagePropertiesByName) As <System.Xml.Serialization.XmlElementAttribute("softwarePackageId", IsNullable:=true)> String
        ' Sends the session id and the package properties, and returns the imported package's id
        ' from the softwarePackageId element at index 0. A nil element gives Nothing.
        Dim results() As Object = Me.Invoke("ImportSoftwarePackageByName", New Object() {sessionId, importSoftwarePackagePropertiesByName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginImportSoftwarePackageByName(ByVal sessionId As String, ByVal importSoftwarePackagePropertiesByName As ImportSoftwarePackagePropertiesByName, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the import through the IAsyncResult pattern, using the SOAP metadata of
        ' ImportSoftwarePackageByName found by name. The two values keep that method's parameter
        ' order.
        Return Me.BeginInvoke("ImportSoftwarePackageByName", New Object() {sessionId, importSoftwarePackagePropertiesByName}, callback, asyncState)
    End Function
    
End Class
