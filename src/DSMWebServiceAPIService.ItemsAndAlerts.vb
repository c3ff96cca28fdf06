' Client proxy for a SOAP web service that creates computers, reads the session locale, creates
' and reads unit groups, links, unlinks, moves and deletes items, and deletes and updates alerts.
' Every operation goes through the inherited SoapHttpClientProtocol machinery in up to three
' forms: a blocking call via Invoke, a Begin/End pair via BeginInvoke and EndInvoke, and an
' event-based form via InvokeAsync. The event-based forms follow one pattern per operation. A
' completion delegate field is created on first use and handed to InvokeAsync, and a private
' handler turns the framework's InvokeCompletedEventArgs into that operation's completed event.
' Each operation takes the session identifier as its first argument.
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
    Public Function CreateComputer2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerProperties As CreateComputerProperties2) As <System.Xml.Serialization.XmlElementAttribute("computerId", IsNullable:=true)> String
        ' Invoke finds this method's SOAP metadata by the name string, so the string must equal
        ' the .NET method name exactly. The object array must list the arguments in the same order
        ' as the method's parameters, because they are mapped by position into the wrapped request
        ' element. A SOAP fault surfaces here as a thrown exception, not as a return value.
        Dim results() As Object = Me.Invoke("CreateComputer2", New Object() {sessionId, computerProperties})
        ' With no ByRef parameters, the response's only out-value is the computerId return
        ' element, so results(0) holds it. A nil computerId element, which IsNullable allows,
        ' arrives as Nothing after the cast.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateComputer2(ByVal sessionId As String, ByVal computerProperties As CreateComputerProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request without blocking and returns the IAsyncResult that must later be
        ' given to EndCreateComputer2. The callback runs when the response arrives, and asyncState
        ' is exposed through that IAsyncResult's AsyncState property.
        Return Me.BeginInvoke("CreateComputer2", New Object() {sessionId, computerProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateComputer2(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits if the request has not finished yet. It then returns the decoded
        ' response values or rethrows the request's failure, so errors of the Begin/End form
        ' appear here and not in BeginCreateComputer2.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateComputer2Async(ByVal sessionId As String, ByVal computerProperties As CreateComputerProperties2)
        ' Passing Nothing as userState means the completed event reports no caller state for this
        ' call.
        Me.CreateComputer2Async(sessionId, computerProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateComputer2Async(ByVal sessionId As String, ByVal computerProperties As CreateComputerProperties2, ByVal userState As Object)
        ' The completion delegate is built on the first event-based call and reused by every later
        ' one on this instance, so all outstanding CreateComputer2 requests share one delegate.
        If (Me.CreateComputer2OperationCompleted Is Nothing) Then
            Me.CreateComputer2OperationCompleted = AddressOf Me.OnCreateComputer2OperationCompleted
        End If
        ' InvokeAsync returns at once. When the response, a fault or a cancellation arrives, it
        ' calls the delegate through the synchronization context captured here, so in a UI
        ' application the handler runs on the UI thread that started the call. userState comes
        ' back in the event arguments and can also be passed to CancelAsync to abort this request.
        Me.InvokeAsync("CreateComputer2", New Object() {sessionId, computerProperties}, Me.CreateComputer2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the framework callback, which receives an untyped argument, to the strongly typed
    ''' CreateComputer2Completed event.
    ''' </summary>
    Private Sub OnCreateComputer2OperationCompleted(ByVal arg As Object)
        ' CreateComputer2CompletedEvent is the hidden backing delegate Visual Basic creates for
        ' the CreateComputer2Completed event. It is Nothing while no handler is attached, and then
        ' the outcome is dropped without building event arguments.
        If (Not (Me.CreateComputer2CompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs to its callback, which is why this
            ' cast from Object is expected to succeed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific
            ' arguments, so handlers should check Error and Cancelled before they use the
            ' computerId result.
            RaiseEvent CreateComputer2Completed(Me, New CreateComputer2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLocale(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("locale", IsNullable:=true)> String
        ' GetLocale sends only the session identifier, and the wrapped response carries a single
        ' locale element that ends up in results(0).
        Dim results() As Object = Me.Invoke("GetLocale", New Object() {sessionId})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginGetLocale(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array built here has one element, sessionId, which matches the single parameter of
        ' the blocking GetLocale.
        Return Me.BeginInvoke("GetLocale", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetLocale(ByVal asyncResult As System.IAsyncResult) As String
        ' As with the blocking form, the locale string sits in the first result slot, and a nil
        ' locale element gives Nothing.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLocaleAsync(ByVal sessionId As String)
        Me.GetLocaleAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLocaleAsync(ByVal sessionId As String, ByVal userState As Object)
        ' GetLocale keeps its own delegate field, separate from every other operation's, so
        ' completions of different operations never reach the wrong handler.
        If (Me.GetLocaleOperationCompleted Is Nothing) Then
            Me.GetLocaleOperationCompleted = AddressOf Me.OnGetLocaleOperationCompleted
        End If
        Me.InvokeAsync("GetLocale", New Object() {sessionId}, Me.GetLocaleOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLocaleOperationCompleted(ByVal arg As Object)
        ' If nothing subscribes to GetLocaleCompleted, the finished call is discarded silently,
        ' including any error it carried.
        If (Not (Me.GetLocaleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLocaleCompleted(Me, New GetLocaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroup2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal groupUuid As String) As <System.Xml.Serialization.XmlElementAttribute("groupProperties", IsNullable:=true)> UnitGroupProperties2
        ' Requests one unit group by its UUID string. The groupProperties response element is
        ' deserialized into a UnitGroupProperties2 object before it lands in results(0).
        Dim results() As Object = Me.Invoke("GetUnitGroup2", New Object() {sessionId, groupUuid})
        ' A nil groupProperties element becomes Nothing here, which callers should test for before
        ' reading properties.
        Return CType(results(0),UnitGroupProperties2)
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitGroup2(ByVal sessionId As String, ByVal groupUuid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order, session first and group UUID second, must match the blocking
        ' GetUnitGroup2, or each value would go out under the other's element name.
        Return Me.BeginInvoke("GetUnitGroup2", New Object() {sessionId, groupUuid}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitGroup2(ByVal asyncResult As System.IAsyncResult) As UnitGroupProperties2
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the deserialized UnitGroupProperties2; faults from the request are thrown by
        ' this call.
        Return CType(results(0),UnitGroupProperties2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroup2Async(ByVal sessionId As String, ByVal groupUuid As String)
        Me.GetUnitGroup2Async(sessionId, groupUuid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroup2Async(ByVal sessionId As String, ByVal groupUuid As String, ByVal userState As Object)
        If (Me.GetUnitGroup2OperationCompleted Is Nothing) Then
            Me.GetUnitGroup2OperationCompleted = AddressOf Me.OnGetUnitGroup2OperationCompleted
        End If
        ' The same two-element argument array as the other forms, with the completion delegate and
        ' userState carried alongside for the GetUnitGroup2Completed event.
        Me.InvokeAsync("GetUnitGroup2", New Object() {sessionId, groupUuid}, Me.GetUnitGroup2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitGroup2OperationCompleted(ByVal arg As Object)
        ' A handler attached after the response arrives is too late, because the subscriber check
        ' happens only at completion time.
        If (Not (Me.GetUnitGroup2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUnitGroup2Completed(Me, New GetUnitGroup2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUnitGroup3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentUnitGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal groupProperties As CreateUnitGroupProperties3, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal linkItems() As Item) As <System.Xml.Serialization.XmlElementAttribute("groupUuid", IsNullable:=true)> String
        ' Four values go out in order: session, parent group id, the new group's properties and
        ' the items to link. linkItems is written as one array element whose children are named
        ' item. A Nothing array is sent as nil, while Nothing entries inside it are left out
        ' because items are not nullable. For example, three items whose second entry is Nothing
        ' send two item elements.
        Dim results() As Object = Me.Invoke("CreateUnitGroup3", New Object() {sessionId, parentUnitGroupId, groupProperties, linkItems})
        ' results(0) holds the groupUuid string from the response, or Nothing if that element came
        ' back nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUnitGroup3(ByVal sessionId As String, ByVal parentUnitGroupId As String, ByVal groupProperties As CreateUnitGroupProperties3, ByVal linkItems() As Item, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form packs the same four arguments in the same order as the blocking form;
        ' changing the order in one place only would send mismatched values.
        Return Me.BeginInvoke("CreateUnitGroup3", New Object() {sessionId, parentUnitGroupId, groupProperties, linkItems}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUnitGroup3(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUnitGroup3Async(ByVal sessionId As String, ByVal parentUnitGroupId As String, ByVal groupProperties As CreateUnitGroupProperties3, ByVal linkItems() As Item)
        Me.CreateUnitGroup3Async(sessionId, parentUnitGroupId, groupProperties, linkItems, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateUnitGroup3Async(ByVal sessionId As String, ByVal parentUnitGroupId As String, ByVal groupProperties As CreateUnitGroupProperties3, ByVal linkItems() As Item, ByVal userState As Object)
        If (Me.CreateUnitGroup3OperationCompleted Is Nothing) Then
            Me.CreateUnitGroup3OperationCompleted = AddressOf Me.OnCreateUnitGroup3OperationCompleted
        End If
        ' The argument array here must stay in step with CreateUnitGroup3's parameter order, just
        ' as in the blocking and Begin forms.
        Me.InvokeAsync("CreateUnitGroup3", New Object() {sessionId, parentUnitGroupId, groupProperties, linkItems}, Me.CreateUnitGroup3OperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateUnitGroup3OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateUnitGroup3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateUnitGroup3Completed(Me, New CreateUnitGroup3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkItemsToUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal groupUuid As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal linkItems() As Item)
        ' This operation has no return element, so Invoke's result array is ignored and success
        ' shows only as the absence of an exception.
        Me.Invoke("LinkItemsToUnitGroup", New Object() {sessionId, groupUuid, linkItems})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkItemsToUnitGroup(ByVal sessionId As String, ByVal groupUuid As String, ByVal linkItems() As Item, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LinkItemsToUnitGroup", New Object() {sessionId, groupUuid, linkItems}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkItemsToUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke is still needed even though nothing is returned, because it completes the call
        ' and rethrows any fault.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkItemsToUnitGroupAsync(ByVal sessionId As String, ByVal groupUuid As String, ByVal linkItems() As Item)
        Me.LinkItemsToUnitGroupAsync(sessionId, groupUuid, linkItems, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkItemsToUnitGroupAsync(ByVal sessionId As String, ByVal groupUuid As String, ByVal linkItems() As Item, ByVal userState As Object)
        If (Me.LinkItemsToUnitGroupOperationCompleted Is Nothing) Then
            Me.LinkItemsToUnitGroupOperationCompleted = AddressOf Me.OnLinkItemsToUnitGroupOperationCompleted
        End If
        Me.InvokeAsync("LinkItemsToUnitGroup", New Object() {sessionId, groupUuid, linkItems}, Me.LinkItemsToUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkItemsToUnitGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.LinkItemsToUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no result to deliver, the plain AsyncCompletedEventArgs is used. It keeps only
            ' Error, Cancelled and UserState and drops invokeArgs.Results.
            RaiseEvent LinkItemsToUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnLinkItemsFromUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal groupUuid As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal unLinkItems() As Item)
        ' The array parameter is named unLinkItems, so on the wire its element is unLinkItems with
        ' item children, unlike linkItems in LinkItemsToUnitGroup. Renaming this parameter would
        ' rename the XML element.
        Me.Invoke("UnLinkItemsFromUnitGroup", New Object() {sessionId, groupUuid, unLinkItems})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnLinkItemsFromUnitGroup(ByVal sessionId As String, ByVal groupUuid As String, ByVal unLinkItems() As Item, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UnLinkItemsFromUnitGroup", New Object() {sessionId, groupUuid, unLinkItems}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnLinkItemsFromUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Completes the unlink request; a fault raised by the service surfaces as an exception
        ' here.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnLinkItemsFromUnitGroupAsync(ByVal sessionId As String, ByVal groupUuid As String, ByVal unLinkItems() As Item)
        Me.UnLinkItemsFromUnitGroupAsync(sessionId, groupUuid, unLinkItems, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnLinkItemsFromUnitGroupAsync(ByVal sessionId As String, ByVal groupUuid As String, ByVal unLinkItems() As Item, ByVal userState As Object)
        If (Me.UnLinkItemsFromUnitGroupOperationCompleted Is Nothing) Then
            Me.UnLinkItemsFromUnitGroupOperationCompleted = AddressOf Me.OnUnLinkItemsFromUnitGroupOperationCompleted
        End If
        ' Three arguments go out, session, group and items, in the same order as the blocking
        ' UnLinkItemsFromUnitGroup.
        Me.InvokeAsync("UnLinkItemsFromUnitGroup", New Object() {sessionId, groupUuid, unLinkItems}, Me.UnLinkItemsFromUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnLinkItemsFromUnitGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.UnLinkItemsFromUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UnLinkItemsFromUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub MoveItemsToUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal oldGroupUuid As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal newGroupUuid As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal moveItems() As Item)
        ' Both group identifiers go with the items, and the old group precedes the new one to
        ' match the parameter order. Swapping them in a call would send each id under the other's
        ' element name.
        Me.Invoke("MoveItemsToUnitGroup", New Object() {sessionId, oldGroupUuid, newGroupUuid, moveItems})
    End Sub
    
    '''<remarks/>
    Public Function BeginMoveItemsToUnitGroup(ByVal sessionId As String, ByVal oldGroupUuid As String, ByVal newGroupUuid As String, ByVal moveItems() As Item, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form keeps the same old-then-new order of group identifiers.
        Return Me.BeginInvoke("MoveItemsToUnitGroup", New Object() {sessionId, oldGroupUuid, newGroupUuid, moveItems}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndMoveItemsToUnitGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MoveItemsToUnitGroupAsync(ByVal sessionId As String, ByVal oldGroupUuid As String, ByVal newGroupUuid As String, ByVal moveItems() As Item)
        Me.MoveItemsToUnitGroupAsync(sessionId, oldGroupUuid, newGroupUuid, moveItems, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub MoveItemsToUnitGroupAsync(ByVal sessionId As String, ByVal oldGroupUuid As String, ByVal newGroupUuid As String, ByVal moveItems() As Item, ByVal userState As Object)
        If (Me.MoveItemsToUnitGroupOperationCompleted Is Nothing) Then
            Me.MoveItemsToUnitGroupOperationCompleted = AddressOf Me.OnMoveItemsToUnitGroupOperationCompleted
        End If
        ' The userState given here returns in MoveItemsToUnitGroupCompleted and marks this move
        ' for CancelAsync.
        Me.InvokeAsync("MoveItemsToUnitGroup", New Object() {sessionId, oldGroupUuid, newGroupUuid, moveItems}, Me.MoveItemsToUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnMoveItemsToUnitGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.MoveItemsToUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the other operations that return nothing, only Error, Cancelled and
            ' UserState reach MoveItemsToUnitGroupCompleted.
            RaiseEvent MoveItemsToUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteItems(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute("deleteItems", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal deleteItems1() As Item, ByVal forceDelete As Boolean)
        ' The XmlArrayAttribute name sets deleteItems as the element name, so the wire format does
        ' not depend on the parameter name deleteItems1. forceDelete is a Boolean and cannot be
        ' Nothing, so it is always sent as a value element.
        Me.Invoke("DeleteItems", New Object() {sessionId, deleteItems1, forceDelete})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteItems(ByVal sessionId As String, ByVal deleteItems1() As Item, ByVal forceDelete As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' forceDelete travels as the third element of the argument array, boxed as an Object like
        ' the other arguments.
        Return Me.BeginInvoke("DeleteItems", New Object() {sessionId, deleteItems1, forceDelete}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteItems(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteItemsAsync(ByVal sessionId As String, ByVal deleteItems1() As Item, ByVal forceDelete As Boolean)
        Me.DeleteItemsAsync(sessionId, deleteItems1, forceDelete, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteItemsAsync(ByVal sessionId As String, ByVal deleteItems1() As Item, ByVal forceDelete As Boolean, ByVal userState As Object)
        If (Me.DeleteItemsOperationCompleted Is Nothing) Then
            Me.DeleteItemsOperationCompleted = AddressOf Me.OnDeleteItemsOperationCompleted
        End If
        ' The same three-element argument array as the blocking DeleteItems, with forceDelete
        ' last.
        Me.InvokeAsync("DeleteItems", New Object() {sessionId, deleteItems1, forceDelete}, Me.DeleteItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delete failures reach subscribers only through the Error property, since this event
            ' form never throws to the caller.
            RaiseEvent DeleteItemsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteAlerts(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute("deleteAlerts", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal deleteAlerts1() As String)
        ' Each alert id is a plain string written as a stringElements child inside the
        ' deleteAlerts element. As with deleteItems1, the attribute supplies the element name
        ' instead of the parameter name.
        Me.Invoke("DeleteAlerts", New Object() {sessionId, deleteAlerts1})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteAlerts(ByVal sessionId As String, ByVal deleteAlerts1() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteAlerts", New Object() {sessionId, deleteAlerts1}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteAlerts(ByVal asyncResult As System.IAsyncResult)
        ' Completes the alert deletion and rethrows any fault from the service.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteAlertsAsync(ByVal sessionId As String, ByVal deleteAlerts1() As String)
        Me.DeleteAlertsAsync(sessionId, deleteAlerts1, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteAlertsAsync(ByVal sessionId As String, ByVal deleteAlerts1() As String, ByVal userState As Object)
        If (Me.DeleteAlertsOperationCompleted Is Nothing) Then
            Me.DeleteAlertsOperationCompleted = AddressOf Me.OnDeleteAlertsOperationCompleted
        End If
        Me.InvokeAsync("DeleteAlerts", New Object() {sessionId, deleteAlerts1}, Me.DeleteAlertsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteAlertsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteAlertsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' DeleteAlertsCompleted receives the outcome without results, since the operation
            ' returns nothing.
            RaiseEvent DeleteAlertsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UpdateAlerts(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal alertIds() As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal alertProperties As UpdateAlertsProperties)
        ' One UpdateAlertsProperties object applies to the whole alertIds list. The request
        ' carries a single properties element next to the array, not one per alert.
        Me.Invoke("UpdateAlerts", New Object() {sessionId, alertIds, alertProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginUpdateAlerts(ByVal sessionId As String, ByVal alertIds() As String, ByVal alertProperties As UpdateAlertsProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order is alert ids first, then properties, matching the blocking UpdateAlerts.
        Return Me.BeginInvoke("UpdateAlerts", New Object() {sessionId, alertIds, alertProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUpdateAlerts(ByVal asyncResult As System.IAsyncResult)
        ' Nothing comes back from UpdateAlerts, so this call only finishes the request and
        ' surfaces any fault.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateAlertsAsync(ByVal sessionId As String, ByVal alertIds() As String, ByVal alertProperties As UpdateAlertsProperties)
        ' Forwards to the overload that takes a userState argument, passing Nothing, in the same
        ' two-step way as the other operations' Async overloads.
        Me.UpdateAlertsAsync(sessionId, alertIds, alertProperties, Nothing)
    End Sub
    
End Class
