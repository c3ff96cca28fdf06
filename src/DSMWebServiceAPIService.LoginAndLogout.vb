' Client proxy calls for the sign-in, sign-out and unit-group account unlinking operations of a
' SOAP web service, built on SoapHttpClientProtocol. Each operation is offered three ways: a
' blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an
' event-based overload through InvokeAsync whose completion callback raises a matching Completed
' event. Every path passes the operation name and an object array of arguments, and the base class
' uses that name to find the method carrying the SOAP attributes. Logout and the unlink call take
' a sessionId string as their first argument.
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
    ''' The SOAP action is empty. Literal use with Wrapped style places the parameters as child
    ''' elements of one request element named for the operation, in the given namespace.
    ''' IsNullable:=true sends a Nothing argument as an explicit nil element instead of leaving it
    ''' out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Login(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal manager As String) As <System.Xml.Serialization.XmlElementAttribute("LoginReturn", IsNullable:=true)> String
        ' The string "Login" must match this method's name, because the base class reads the SOAP
        ' attributes from the method it names. The results array holds the decoded reply values,
        ' with the LoginReturn element at index 0.
        Dim results() As Object = Me.Invoke("Login", New Object() {userName, password, manager})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends the same request without blocking. The returned IAsyncResult must later be passed to
    ''' EndLogin, which waits if the reply has not arrived and rethrows any failure from the call.
    ''' </summary>
    Public Function BeginLogin(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Login", New Object() {userName, password, manager}, callback, asyncState)
    End Function
    
    Public Function EndLogin(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub LoginAsync(ByVal userName As String, ByVal password As String, ByVal manager As String)
        Me.LoginAsync(userName, password, manager, Nothing)
    End Sub
    
    Public Overloads Sub LoginAsync(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal userState As Object)
        ' The completion delegate is created once, on first use, and every later call on this
        ' instance reuses it.
        If (Me.LoginOperationCompleted Is Nothing) Then
            Me.LoginOperationCompleted = AddressOf Me.OnLoginOperationCompleted
        End If
        ' userState travels unchanged to the Completed event, so a caller can tell overlapping
        ' calls apart.
        Me.InvokeAsync("Login", New Object() {userName, password, manager}, Me.LoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnLoginOperationCompleted(ByVal arg As Object)
        ' LoginCompletedEvent is the hidden backing field that VB creates for the LoginCompleted
        ' event. When no handler is attached, the reply is dropped without building event
        ' arguments.
        If (Not (Me.LoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed over unconverted, together with any error, the
            ' cancel flag and the caller's state.
            RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Login2 has the same wire shape as Login, and its reply is also read from an element named
    ''' LoginReturn. Only the operation name in the request differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Login2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal manager As String) As <System.Xml.Serialization.XmlElementAttribute("LoginReturn", IsNullable:=true)> String
        Dim results() As Object = Me.Invoke("Login2", New Object() {userName, password, manager})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginLogin2(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Login2", New Object() {userName, password, manager}, callback, asyncState)
    End Function
    
    Public Function EndLogin2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Login2Async(ByVal userName As String, ByVal password As String, ByVal manager As String)
        Me.Login2Async(userName, password, manager, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field for Login2 is separate from the one for Login, so the completions of the
    ''' two operations raise their own events.
    ''' </summary>
    Public Overloads Sub Login2Async(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal userState As Object)
        If (Me.Login2OperationCompleted Is Nothing) Then
            Me.Login2OperationCompleted = AddressOf Me.OnLogin2OperationCompleted
        End If
        Me.InvokeAsync("Login2", New Object() {userName, password, manager}, Me.Login2OperationCompleted, userState)
    End Sub
    
    Private Sub OnLogin2OperationCompleted(ByVal arg As Object)
        If (Not (Me.Login2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Login2Completed(Me, New Login2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Logout is declared as a Sub, so the reply carries no value that this code reads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub Logout(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String)
        ' The returned array is ignored. Success shows only as the call returning without an
        ' exception.
        Me.Invoke("Logout", New Object() {sessionId})
    End Sub
    
    Public Function BeginLogout(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Logout", New Object() {sessionId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndLogout still has to be called for a call started by BeginLogout, so that a failure from
    ''' that call is raised here.
    ''' </summary>
    Public Sub EndLogout(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub LogoutAsync(ByVal sessionId As String)
        Me.LogoutAsync(sessionId, Nothing)
    End Sub
    
    Public Overloads Sub LogoutAsync(ByVal sessionId As String, ByVal userState As Object)
        ' The same lazy creation applies here: one delegate per operation, kept for the life of
        ' the instance.
        If (Me.LogoutOperationCompleted Is Nothing) Then
            Me.LogoutOperationCompleted = AddressOf Me.OnLogoutOperationCompleted
        End If
        Me.InvokeAsync("Logout", New Object() {sessionId}, Me.LogoutOperationCompleted, userState)
    End Sub
    
    Private Sub OnLogoutOperationCompleted(ByVal arg As Object)
        If (Not (Me.LogoutCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no result to return, the plain AsyncCompletedEventArgs is enough, carrying only
            ' the error, the cancel flag and the user state.
            RaiseEvent LogoutCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' userAccountIds is written as one array element with each entry named stringElements. A
    ''' Nothing array is sent as nil, while an empty array produces the element with no items.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkUserAccountsFromUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal userAccountIds() As String)
        ' The slots of this array must follow the parameter order above, because the base class
        ' pairs array slots with parameters by position. For example, swapping sessionId and
        ' unitGroupId here would send each value under the other's element name.
        Me.Invoke("UnlinkUserAccountsFromUnitGroup", New Object() {sessionId, unitGroupId, userAccountIds})
    End Sub
    
    Public Function BeginUnlinkUserAccountsFromUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userAccountIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The arguments are packed in the same order as the blocking call, so both paths produce
        ' the same request.
        Return Me.BeginInvoke("UnlinkUserAccountsFromUnitGroup", New Object() {sessionId, unitGroupId, userAccountIds}, callback, asyncState)
    End Function
    
    Public Sub EndUnlinkUserAccountsFromUnitGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub UnlinkUserAccountsFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userAccountIds() As String)
        Me.UnlinkUserAccountsFromUnitGroupAsync(sessionId, unitGroupId, userAccountIds, Nothing)
    End Sub
    
    Public Overloads Sub UnlinkUserAccountsFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userAccountIds() As String, ByVal userState As Object)
        ' The delegate is created lazily, as for the other operations, so repeated calls share one
        ' callback.
        If (Me.UnlinkUserAccountsFromUnitGroupOperationCompleted Is Nothing) Then
            Me.UnlinkUserAccountsFromUnitGroupOperationCompleted = AddressOf Me.OnUnlinkUserAccountsFromUnitGroupOperationCompleted
        End If
        Me.InvokeAsync("UnlinkUserAccountsFromUnitGroup", New Object() {sessionId, unitGroupId, userAccountIds}, Me.UnlinkUserAccountsFromUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnlinkUserAccountsFromUnitGroupOperationCompleted(ByVal arg As Object)
        ' Like the other completion handlers, this builds its event arguments only when a handler
        ' is attached to UnlinkUserAccountsFromUnitGroupCompleted.
        If (Not (Me.UnlinkUserAccountsFromUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UnlinkUserAccountsFromUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
