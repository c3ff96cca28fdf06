' Wraps remote SOAP operations on domains and domain groups as client calls, each offered in up to
' four forms: a blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke,
' and an event-based Async form through InvokeAsync. Every form packs its arguments into an object
' array in the order the request expects. Every reply comes back as an object array whose first
' slot is the return value and whose later slots are the out values. The Async forms share one
' pattern: a completion delegate, created on first use, hands the library's
' InvokeCompletedEventArgs to a private handler, which raises a public Completed event only when a
' listener is attached.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub GetDomainAsync(ByVal sessionId As String, ByVal domainUUID As String, ByVal domainPropertiesRequired As DomainPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in its field, so later
        ' GetDomainAsync calls reuse the same instance instead of creating a new delegate for
        ' every request.
        If (Me.GetDomainOperationCompleted Is Nothing) Then
            Me.GetDomainOperationCompleted = AddressOf Me.OnGetDomainOperationCompleted
        End If
        ' The base class maps array slots to request elements by position, so sessionId,
        ' domainUUID and domainPropertiesRequired must stay in the operation's parameter order.
        ' userState comes back unchanged in the Completed event and lets a handler tell
        ' overlapping calls apart.
        Me.InvokeAsync("GetDomain", New Object() {sessionId, domainUUID, domainPropertiesRequired}, Me.GetDomainOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per InvokeAsync call when it finishes, whether the request succeeded, failed or
    ''' was cancelled. The base class supplies arg as an InvokeCompletedEventArgs, which is why the
    ''' cast below can be made without a check.
    ''' </summary>
    Private Sub OnGetDomainOperationCompleted(ByVal arg As Object)
        ' GetDomainCompletedEvent is the hidden backing field Visual Basic creates for the
        ' GetDomainCompleted event. It is Nothing while no handler is attached, and in that case
        ' the reply is dropped without being cast or wrapped.
        If (Not (Me.GetDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are moved into the typed event args, so
            ' subscribers read the reply through GetDomainCompletedEventArgs instead of the raw
            ' InvokeCompletedEventArgs.
            RaiseEvent GetDomainCompleted(Me, New GetDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindDomain(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainName As String, ByVal noOfDomains As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainPropertiesRequired As DomainPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDomainsFound As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfDomainsFoundSpecified As Boolean) As <System.Xml.Serialization.XmlArrayItemAttribute("domainProperties", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("arrayOfDomainProperties", IsNullable:=true)> DomainProperties()
        ' Invoke sends the request and blocks until the reply is parsed. A SOAP fault from the
        ' server arrives as a SoapException, and because the assignments below never run, the
        ' caller's ByRef variables keep their old values.
        Dim results() As Object = Me.Invoke("FindDomain", New Object() {sessionId, domainName, noOfDomains, domainPropertiesRequired})
        ' Slot 0 holds the return value, and slots 1 and 2 hold the out values in declared order.
        ' For example, a reply of two domains with a total of 7 gives results = {array of 2, 7,
        ' True}. totalNoOfDomainsFound then becomes 7, the flag becomes True, and the two-element
        ' array is returned. A Nothing in slot 1 casts to a Nullable(Of Long) without a value.
        totalNoOfDomainsFound = CType(results(1),System.Nullable(Of Long))
        ' CType of Nothing to Boolean yields False, so an empty slot reads as not specified
        ' instead of raising an error.
        totalNoOfDomainsFoundSpecified = CType(results(2),Boolean)
        ' A Nothing in slot 0 comes back as Nothing rather than as an empty array, so callers must
        ' test for Nothing before taking the length.
        Return CType(results(0),DomainProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginFindDomain(ByVal sessionId As String, ByVal domainName As String, ByVal noOfDomains As Long, ByVal domainPropertiesRequired As DomainPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same FindDomain request without blocking. callback runs when the reply
        ' arrives, and asyncState is handed back through the IAsyncResult. The total count and its
        ' flag are not available here; only EndFindDomain delivers them.
        Return Me.BeginInvoke("FindDomain", New Object() {sessionId, domainName, noOfDomains, domainPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindDomain(ByVal asyncResult As System.IAsyncResult, ByRef totalNoOfDomainsFound As System.Nullable(Of Long), ByRef totalNoOfDomainsFoundSpecified As Boolean) As DomainProperties()
        ' EndInvoke waits for the request begun by BeginFindDomain if it is still running, and it
        ' rethrows any failure. asyncResult must be the object that BeginFindDomain returned on
        ' this same instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the reply with the same slot order as FindDomain, so the two methods must change
        ' together if the response shape changes.
        totalNoOfDomainsFound = CType(results(1),System.Nullable(Of Long))
        totalNoOfDomainsFoundSpecified = CType(results(2),Boolean)
        Return CType(results(0),DomainProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindDomainAsync(ByVal sessionId As String, ByVal domainName As String, ByVal noOfDomains As Long, ByVal domainPropertiesRequired As DomainPropertiesRequired)
        ' Forwards Nothing as userState, so a FindDomainCompleted handler sees a UserState of
        ' Nothing and cannot use it to match overlapping requests.
        Me.FindDomainAsync(sessionId, domainName, noOfDomains, domainPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindDomainAsync(ByVal sessionId As String, ByVal domainName As String, ByVal noOfDomains As Long, ByVal domainPropertiesRequired As DomainPropertiesRequired, ByVal userState As Object)
        ' This uses the same lazy delegate setup as GetDomainAsync, but with its own field, so
        ' each operation keeps a separate handler and a separate event.
        If (Me.FindDomainOperationCompleted Is Nothing) Then
            Me.FindDomainOperationCompleted = AddressOf Me.OnFindDomainOperationCompleted
        End If
        ' noOfDomains is boxed as a Long in the argument array. The list matches FindDomain and
        ' BeginFindDomain, so all three forms send identical requests.
        Me.InvokeAsync("FindDomain", New Object() {sessionId, domainName, noOfDomains, domainPropertiesRequired}, Me.FindDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindDomainOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, the handler neither casts nor builds event args, and the
        ' reply is discarded.
        If (Not (Me.FindDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on, so the total in slot 1 and its flag in slot 2
            ' travel with the domain array in slot 0.
            RaiseEvent FindDomainCompleted(Me, New FindDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindDomainGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupName As String, ByVal noOfDomainGroups As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDomainGroupsFound As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfDomainGroupsFoundSpecified As Boolean) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfDomainGroupProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("domainGroupProperties", IsNullable:=false)> DomainGroupProperties()
        ' This has the same contract as FindDomain, applied to groups: slot 0 holds the group
        ' array, slot 1 the total count and slot 2 its flag.
        Dim results() As Object = Me.Invoke("FindDomainGroup", New Object() {sessionId, domainGroupName, noOfDomainGroups, domainGroupPropertiesRequired})
        ' If the server leaves the total out, slot 1 holds Nothing and the caller gets a Nullable
        ' whose HasValue is False. Check the flag or HasValue before using the count.
        totalNoOfDomainGroupsFound = CType(results(1),System.Nullable(Of Long))
        totalNoOfDomainGroupsFoundSpecified = CType(results(2),Boolean)
        Return CType(results(0),DomainGroupProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginFindDomainGroup(ByVal sessionId As String, ByVal domainGroupName As String, ByVal noOfDomainGroups As Long, ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the four request values are sent. callback and asyncState are consumed by
        ' BeginInvoke and never reach the server.
        Return Me.BeginInvoke("FindDomainGroup", New Object() {sessionId, domainGroupName, noOfDomainGroups, domainGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindDomainGroup(ByVal asyncResult As System.IAsyncResult, ByRef totalNoOfDomainGroupsFound As System.Nullable(Of Long), ByRef totalNoOfDomainGroupsFoundSpecified As Boolean) As DomainGroupProperties()
        ' If the request failed, EndInvoke raises the exception here, and the ByRef outputs keep
        ' the caller's values because the assignments below never run.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        totalNoOfDomainGroupsFound = CType(results(1),System.Nullable(Of Long))
        totalNoOfDomainGroupsFoundSpecified = CType(results(2),Boolean)
        Return CType(results(0),DomainGroupProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupName As String, ByVal noOfDomainGroups As Long, ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired)
        ' Forwards Nothing as userState to the five-argument overload, which does all the work.
        Me.FindDomainGroupAsync(sessionId, domainGroupName, noOfDomainGroups, domainGroupPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupName As String, ByVal noOfDomainGroups As Long, ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired, ByVal userState As Object)
        If (Me.FindDomainGroupOperationCompleted Is Nothing) Then
            Me.FindDomainGroupOperationCompleted = AddressOf Me.OnFindDomainGroupOperationCompleted
        End If
        ' The stored completion delegate serves every outstanding FindDomainGroup call on this
        ' instance. The userState passed here is what lets a handler match a reply to its request.
        Me.InvokeAsync("FindDomainGroup", New Object() {sessionId, domainGroupName, noOfDomainGroups, domainGroupPropertiesRequired}, Me.FindDomainGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindDomainGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.FindDomainGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This relays the reply in the same way as FindDomain, with
            ' FindDomainGroupCompletedEventArgs carrying the full Results array to subscribers.
            RaiseEvent FindDomainGroupCompleted(Me, New FindDomainGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateDomainGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentDomainGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createDomainGroupProperties As CreateDomainGroupProperties) As <System.Xml.Serialization.XmlElementAttribute("domainGroupID", IsNullable:=true)> String
        ' CreateDomainGroup has no out values, so only slot 0 is read, holding the ID as a string.
        ' The reply element is declared nullable, so a nil reply yields Nothing instead of an
        ' empty string.
        Dim results() As Object = Me.Invoke("CreateDomainGroup", New Object() {sessionId, parentDomainGroupId, createDomainGroupProperties})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateDomainGroup(ByVal sessionId As String, ByVal parentDomainGroupId As String, ByVal createDomainGroupProperties As CreateDomainGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState comes back unchanged through IAsyncResult.AsyncState, so the callback can
        ' find the context of this creation request without shared fields.
        Return Me.BeginInvoke("CreateDomainGroup", New Object() {sessionId, parentDomainGroupId, createDomainGroupProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateDomainGroup(ByVal asyncResult As System.IAsyncResult) As String
        ' Returns the ID from the request begun by BeginCreateDomainGroup. Any server fault
        ' surfaces here, not in the begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateDomainGroupAsync(ByVal sessionId As String, ByVal parentDomainGroupId As String, ByVal createDomainGroupProperties As CreateDomainGroupProperties)
        ' Forwards Nothing as userState to the four-argument overload.
        Me.CreateDomainGroupAsync(sessionId, parentDomainGroupId, createDomainGroupProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateDomainGroupAsync(ByVal sessionId As String, ByVal parentDomainGroupId As String, ByVal createDomainGroupProperties As CreateDomainGroupProperties, ByVal userState As Object)
        If (Me.CreateDomainGroupOperationCompleted Is Nothing) Then
            Me.CreateDomainGroupOperationCompleted = AddressOf Me.OnCreateDomainGroupOperationCompleted
        End If
        ' The argument array is built at call time from the three values. The completion delegate
        ' stored just above is shared by every CreateDomainGroupAsync call on this instance.
        Me.InvokeAsync("CreateDomainGroup", New Object() {sessionId, parentDomainGroupId, createDomainGroupProperties}, Me.CreateDomainGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateDomainGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateDomainGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' CreateDomainGroupCompletedEventArgs receives the Results array, so a handler can
            ' read the new ID from slot 0 once Error is Nothing.
            RaiseEvent CreateDomainGroupCompleted(Me, New CreateDomainGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkDomainsToDomainGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal domainIds() As String)
        ' Invoke still returns a results array here, but this operation declares no return or out
        ' values, so the array is ignored. Success shows only as the absence of an exception.
        Me.Invoke("LinkDomainsToDomainGroup", New Object() {sessionId, domainGroupId, domainIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkDomainsToDomainGroup(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The ID array travels as one slot rather than being spread out. When serialized, each
        ' entry is written as a stringElements item, as declared on LinkDomainsToDomainGroup.
        Return Me.BeginInvoke("LinkDomainsToDomainGroup", New Object() {sessionId, domainGroupId, domainIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkDomainsToDomainGroup(ByVal asyncResult As System.IAsyncResult)
        ' Returns no data. The call only waits for completion and rethrows any failure of the link
        ' request.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkDomainsToDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainIds() As String)
        ' Forwards Nothing as userState to the four-argument overload.
        Me.LinkDomainsToDomainGroupAsync(sessionId, domainGroupId, domainIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkDomainsToDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainIds() As String, ByVal userState As Object)
        If (Me.LinkDomainsToDomainGroupOperationCompleted Is Nothing) Then
            Me.LinkDomainsToDomainGroupOperationCompleted = AddressOf Me.OnLinkDomainsToDomainGroupOperationCompleted
        End If
        ' The argument list mirrors the blocking and Begin forms, so all three send the same
        ' request.
        Me.InvokeAsync("LinkDomainsToDomainGroup", New Object() {sessionId, domainGroupId, domainIds}, Me.LinkDomainsToDomainGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkDomainsToDomainGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.LinkDomainsToDomainGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Void operations have no results, so the plain AsyncCompletedEventArgs is used and
            ' invokeArgs.Results is not passed on. Handlers learn only about the error,
            ' cancellation and user state.
            RaiseEvent LinkDomainsToDomainGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkDomainGroupsToDomainGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal domainGroupIds() As String)
        ' Shares the argument layout of LinkDomainsToDomainGroup. Only the operation name string
        ' tells the two requests apart on the wire.
        Me.Invoke("LinkDomainGroupsToDomainGroup", New Object() {sessionId, domainGroupId, domainGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkDomainGroupsToDomainGroup(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Nothing is returned to read later, so EndLinkDomainGroupsToDomainGroup serves only to
        ' wait and to surface errors.
        Return Me.BeginInvoke("LinkDomainGroupsToDomainGroup", New Object() {sessionId, domainGroupId, domainGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkDomainGroupsToDomainGroup(ByVal asyncResult As System.IAsyncResult)
        ' Call this with the IAsyncResult from BeginLinkDomainGroupsToDomainGroup so that any
        ' fault is observed.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkDomainGroupsToDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupIds() As String)
        ' Forwards Nothing as userState, so the completed event cannot tell this call apart from
        ' other calls started the same way.
        Me.LinkDomainGroupsToDomainGroupAsync(sessionId, domainGroupId, domainGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkDomainGroupsToDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupIds() As String, ByVal userState As Object)
        If (Me.LinkDomainGroupsToDomainGroupOperationCompleted Is Nothing) Then
            Me.LinkDomainGroupsToDomainGroupOperationCompleted = AddressOf Me.OnLinkDomainGroupsToDomainGroupOperationCompleted
        End If
        ' The stored completion delegate routes every call of this operation to
        ' OnLinkDomainGroupsToDomainGroupOperationCompleted.
        Me.InvokeAsync("LinkDomainGroupsToDomainGroup", New Object() {sessionId, domainGroupId, domainGroupIds}, Me.LinkDomainGroupsToDomainGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkDomainGroupsToDomainGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.LinkDomainGroupsToDomainGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with no result data, like the other link operation and the set and delete
            ' operations.
            RaiseEvent LinkDomainGroupsToDomainGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetDomainGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal groupUUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setDomainGroupProperties As SetDomainGroupProperties)
        ' groupUUID and setDomainGroupProperties are declared as nullable elements, so a Nothing
        ' argument is written as an explicit nil element rather than left out of the request.
        Me.Invoke("SetDomainGroup", New Object() {sessionId, groupUUID, setDomainGroupProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetDomainGroup(ByVal sessionId As String, ByVal groupUUID As String, ByVal setDomainGroupProperties As SetDomainGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request values match SetDomainGroup exactly, and callback and asyncState stay on the
        ' client side.
        Return Me.BeginInvoke("SetDomainGroup", New Object() {sessionId, groupUUID, setDomainGroupProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetDomainGroup(ByVal asyncResult As System.IAsyncResult)
        ' Has no return value, and any server fault is rethrown from here.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDomainGroupAsync(ByVal sessionId As String, ByVal groupUUID As String, ByVal setDomainGroupProperties As SetDomainGroupProperties)
        ' Forwards Nothing as userState to the four-argument overload.
        Me.SetDomainGroupAsync(sessionId, groupUUID, setDomainGroupProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDomainGroupAsync(ByVal sessionId As String, ByVal groupUUID As String, ByVal setDomainGroupProperties As SetDomainGroupProperties, ByVal userState As Object)
        If (Me.SetDomainGroupOperationCompleted Is Nothing) Then
            Me.SetDomainGroupOperationCompleted = AddressOf Me.OnSetDomainGroupOperationCompleted
        End If
        ' On completion, the stored delegate runs OnSetDomainGroupOperationCompleted, which raises
        ' SetDomainGroupCompleted.
        Me.InvokeAsync("SetDomainGroup", New Object() {sessionId, groupUUID, setDomainGroupProperties}, Me.SetDomainGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDomainGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDomainGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and user state are reported, because the update returns no
            ' data.
            RaiseEvent SetDomainGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomainGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("domainGroupProperties", IsNullable:=true)> DomainGroupProperties
        ' Unlike FindDomainGroup, this returns a single DomainGroupProperties rather than an
        ' array. The reply element is nullable, so a nil reply comes back as Nothing.
        Dim results() As Object = Me.Invoke("GetDomainGroup", New Object() {sessionId, domainGroupId, domainGroupPropertiesRequired})
        Return CType(results(0),DomainGroupProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDomainGroup(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three request values as GetDomainGroup. The caller must keep the
        ' IAsyncResult to pass to EndGetDomainGroup.
        Return Me.BeginInvoke("GetDomainGroup", New Object() {sessionId, domainGroupId, domainGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDomainGroup(ByVal asyncResult As System.IAsyncResult) As DomainGroupProperties
        ' Blocks until the request finishes, then rethrows its failure or returns the single group
        ' from slot 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DomainGroupProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired)
        ' Forwards Nothing as userState to the four-argument overload.
        Me.GetDomainGroupAsync(sessionId, domainGroupId, domainGroupPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired, ByVal userState As Object)
        If (Me.GetDomainGroupOperationCompleted Is Nothing) Then
            Me.GetDomainGroupOperationCompleted = AddressOf Me.OnGetDomainGroupOperationCompleted
        End If
        ' The request order sessionId, domainGroupId, domainGroupPropertiesRequired matches the
        ' blocking form.
        Me.InvokeAsync("GetDomainGroup", New Object() {sessionId, domainGroupId, domainGroupPropertiesRequired}, Me.GetDomainGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDomainGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetDomainGroupCompletedEventArgs gets the Results array, so handlers can read the
            ' single group held in slot 0.
            RaiseEvent GetDomainGroupCompleted(Me, New GetDomainGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteDomainGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal domainGroupIds() As String)
        ' Sends every ID in domainGroupIds in one request, so the client sees at most one
        ' exception for the whole batch, not one per ID.
        Me.Invoke("DeleteDomainGroups", New Object() {sessionId, domainGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteDomainGroups(ByVal sessionId As String, ByVal domainGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only sessionId and the ID array are sent, and the two-slot array must keep that order.
        Return Me.BeginInvoke("DeleteDomainGroups", New Object() {sessionId, domainGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteDomainGroups(ByVal asyncResult As System.IAsyncResult)
        ' The delete returns no data, so this only waits for the request and rethrows any failure.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDomainGroupsAsync(ByVal sessionId As String, ByVal domainGroupIds() As String)
        ' Forwards Nothing as userState to the three-argument overload.
        Me.DeleteDomainGroupsAsync(sessionId, domainGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDomainGroupsAsync(ByVal sessionId As String, ByVal domainGroupIds() As String, ByVal userState As Object)
        If (Me.DeleteDomainGroupsOperationCompleted Is Nothing) Then
            Me.DeleteDomainGroupsOperationCompleted = AddressOf Me.OnDeleteDomainGroupsOperationCompleted
        End If
        ' The stored delegate sends the completion of every DeleteDomainGroups call on this
        ' instance to OnDeleteDomainGroupsOperationCompleted.
        Me.InvokeAsync("DeleteDomainGroups", New Object() {sessionId, domainGroupIds}, Me.DeleteDomainGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDomainGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteDomainGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like the other void operations, this reports only error, cancellation and user state
            ' through a plain AsyncCompletedEventArgs.
            RaiseEvent DeleteDomainGroupsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
