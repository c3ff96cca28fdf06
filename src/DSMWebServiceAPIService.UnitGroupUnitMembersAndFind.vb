Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitGroupUnitMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitPropertyFilterArray", IsNullable:=false)> ByVal unitPropertyFilters() As UnitPropertyFilter, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitPropertiesRequired As UnitPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnits As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUnitsSpecified As Boolean)
        ' Same layout as the computer, user account and user profile member lists: four
        ' inputs go out, and four values come back by position.
        Dim results() As Object = Me.Invoke("OpenUnitGroupUnitMembersList", New Object() {sessionId, unitGroupId, unitPropertyFilters, unitPropertiesRequired})
        ' Reply order is handle, flag, total, flag.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The method attribute sets no ResponseElementName, so the reply wrapper is read under the
        ' default name, the method name followed by Response. The handle flag is XmlIgnore, so the
        ' serializer sets it from whether the handle element appeared rather than reading it as an
        ' element.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The Nullable(Of Long) keeps a nil total apart from a real zero. For example, a total of
        ' 0 gives HasValue True and Value 0, while a nil total gives HasValue False.
        totalNoOfUnits = CType(results(2),System.Nullable(Of Long))
        ' Check this flag together with totalNoOfUnits.HasValue before using the count.
        totalNoOfUnitsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitGroupUnitMembersList(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitPropertyFilters() As UnitPropertyFilter, ByVal unitPropertiesRequired As UnitPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' unitPropertyFilters goes out as one wrapped array. Nothing is written as a nil element,
        ' while an empty array writes the element with no unitPropertyFilterArray items.
        Return Me.BeginInvoke("OpenUnitGroupUnitMembersList", New Object() {sessionId, unitGroupId, unitPropertyFilters, unitPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenUnitGroupUnitMembersList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnits As System.Nullable(Of Long), ByRef totalNoOfUnitsSpecified As Boolean)
        ' EndInvoke needs the IAsyncResult returned by BeginOpenUnitGroupUnitMembersList. It waits
        ' for the reply and rethrows any fault before the outputs below are touched.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same positional layout as the synchronous reply.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnits = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupUnitMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitPropertyFilters() As UnitPropertyFilter, ByVal unitPropertiesRequired As UnitPropertiesRequired)
        ' With Nothing as userState, the completion event's UserState is Nothing too.
        Me.OpenUnitGroupUnitMembersListAsync(sessionId, unitGroupId, unitPropertyFilters, unitPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupUnitMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitPropertyFilters() As UnitPropertyFilter, ByVal unitPropertiesRequired As UnitPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created on the first event-based open only, then reused by
        ' each later one.
        If (Me.OpenUnitGroupUnitMembersListOperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler below; InvokeAsync calls it with an
            ' InvokeCompletedEventArgs once the open request ends.
            Me.OpenUnitGroupUnitMembersListOperationCompleted = AddressOf Me.OnOpenUnitGroupUnitMembersListOperationCompleted
        End If
        ' The four inputs match the blocking call exactly. The handle and total arrive only
        ' through the completion event, since there are no ByRef outputs here.
        Me.InvokeAsync("OpenUnitGroupUnitMembersList", New Object() {sessionId, unitGroupId, unitPropertyFilters, unitPropertiesRequired}, Me.OpenUnitGroupUnitMembersListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by InvokeAsync when the open finishes, fails or is cancelled.
    ''' </summary>
    Private Sub OnOpenUnitGroupUnitMembersListOperationCompleted(ByVal arg As Object)
        ' The backing delegate is Nothing while no handler is attached, and in that case the
        ' results are dropped.
        If (Not (Me.OpenUnitGroupUnitMembersListCompletedEvent) Is Nothing) Then
            ' The cast matches the object InvokeAsync hands to its callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the synchronous reply order.
            RaiseEvent OpenUnitGroupUnitMembersListCompleted(Me, New OpenUnitGroupUnitMembersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroupUnitMembers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnits As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitGroupUnitMembersReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitPropertiesArray", IsNullable:=false)> UnitProperties()
        ' listHandle is the handle from OpenUnitGroupUnitMembersList. noOfUnits is the page
        ' size requested.
        Dim results() As Object = Me.Invoke("GetUnitGroupUnitMembers", New Object() {sessionId, listHandle, noOfUnits})
        ' The array is declared nullable, so a nil reply yields Nothing rather than an empty
        ' array.
        Return CType(results(0),UnitProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitGroupUnitMembers(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnits As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Both Long arguments are written as plain numbers, never nil, so a zero handle or page
        ' size still reaches the server as 0.
        Return Me.BeginInvoke("GetUnitGroupUnitMembers", New Object() {sessionId, listHandle, noOfUnits}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitGroupUnitMembers(ByVal asyncResult As System.IAsyncResult) As UnitProperties()
        ' EndInvoke blocks until the page arrives and rethrows a fault before the cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 is the page because the return value leads the reply array.
        Return CType(results(0),UnitProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupUnitMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnits As Long)
        Me.GetUnitGroupUnitMembersAsync(sessionId, listHandle, noOfUnits, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupUnitMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnits As Long, ByVal userState As Object)
        ' Lazy creation keeps one delegate per operation for the life of this proxy instance.
        If (Me.GetUnitGroupUnitMembersOperationCompleted Is Nothing) Then
            Me.GetUnitGroupUnitMembersOperationCompleted = AddressOf Me.OnGetUnitGroupUnitMembersOperationCompleted
        End If
        ' userState rides through InvokeAsync and comes back in the event args' UserState, so a
        ' handler can match each page to the call that requested it.
        Me.InvokeAsync("GetUnitGroupUnitMembers", New Object() {sessionId, listHandle, noOfUnits}, Me.GetUnitGroupUnitMembersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetUnitGroupUnitMembersCompleted with the page, error, cancellation flag and user
    ''' state of the finished call.
    ''' </summary>
    Private Sub OnGetUnitGroupUnitMembersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnitGroupUnitMembersCompletedEvent) Is Nothing) Then
            ' invokeArgs carries the raw reply array; Error is set instead when the request
            ' faulted.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUnitGroupUnitMembersCompleted(Me, New GetUnitGroupUnitMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitGroupUnitMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' No reply values are read; a fault still throws as a SoapException.
        Me.Invoke("CloseUnitGroupUnitMembersList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitGroupUnitMembersList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the session and handle go out, and the reply carries no values, so the callback
        ' learns only that the request finished.
        Return Me.BeginInvoke("CloseUnitGroupUnitMembersList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitGroupUnitMembersList(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke must still be called: it rethrows any fault from the close, which is the only
        ' sign here that the close failed.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitGroupUnitMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseUnitGroupUnitMembersListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitGroupUnitMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseUnitGroupUnitMembersListOperationCompleted Is Nothing) Then
            Me.CloseUnitGroupUnitMembersListOperationCompleted = AddressOf Me.OnCloseUnitGroupUnitMembersListOperationCompleted
        End If
        Me.InvokeAsync("CloseUnitGroupUnitMembersList", New Object() {sessionId, listHandle}, Me.CloseUnitGroupUnitMembersListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reports completion of a close; any Results from the base class are ignored because the reply
    ''' has none.
    ''' </summary>
    Private Sub OnCloseUnitGroupUnitMembersListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseUnitGroupUnitMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Close carries no results, so plain AsyncCompletedEventArgs are enough.
            RaiseEvent CloseUnitGroupUnitMembersListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindUserAccount(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userAccountName As String, ByVal noOfUserAccounts As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUserAccountsFound As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUserAccountsFoundSpecified As Boolean) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfUserAccountProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("userAccountProperties", IsNullable:=false)> UserAccountProperties()
        ' Only the four inputs are sent; the two ByRef values come back after the array.
        Dim results() As Object = Me.Invoke("FindUserAccount", New Object() {sessionId, userAccountName, noOfUserAccounts, userAccountPropertiesRequired})
        ' The outputs are set before the return, and only after Invoke succeeds; a fault leaves
        ' the caller's variables as they were.
        totalNoOfUserAccountsFound = CType(results(1),System.Nullable(Of Long))
        totalNoOfUserAccountsFoundSpecified = CType(results(2),Boolean)
        ' For example, a reply with two accounts and a total of 5 gives a two-item array at index
        ' 0, 5 at index 1 and True at index 2.
        Return CType(results(0),UserAccountProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginFindUserAccount(ByVal sessionId As String, ByVal userAccountName As String, ByVal noOfUserAccounts As Long, ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' noOfUserAccounts goes out unchecked as a plain Long; the number of accounts actually
        ' returned comes from the reply.
        Return Me.BeginInvoke("FindUserAccount", New Object() {sessionId, userAccountName, noOfUserAccounts, userAccountPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindUserAccount(ByVal asyncResult As System.IAsyncResult, ByRef totalNoOfUserAccountsFound As System.Nullable(Of Long), ByRef totalNoOfUserAccountsFoundSpecified As Boolean) As UserAccountProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as in FindUserAccount: 0 is the array, then the count, then its
        ' Specified flag.
        totalNoOfUserAccountsFound = CType(results(1),System.Nullable(Of Long))
        totalNoOfUserAccountsFoundSpecified = CType(results(2),Boolean)
        ' The array is returned last, after the outputs are set, as in the blocking call.
        Return CType(results(0),UserAccountProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindUserAccountAsync(ByVal sessionId As String, ByVal userAccountName As String, ByVal noOfUserAccounts As Long, ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired)
        Me.FindUserAccountAsync(sessionId, userAccountName, noOfUserAccounts, userAccountPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindUserAccountAsync(ByVal sessionId As String, ByVal userAccountName As String, ByVal noOfUserAccounts As Long, ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired, ByVal userState As Object)
        ' FindUserAccount keeps its own delegate field, separate from the other find calls.
        If (Me.FindUserAccountOperationCompleted Is Nothing) Then
            Me.FindUserAccountOperationCompleted = AddressOf Me.OnFindUserAccountOperationCompleted
        End If
        ' The event-based call has no ByRef outputs; the total and its flag reach the handler
        ' inside the event args' Results, after the array.
        Me.InvokeAsync("FindUserAccount", New Object() {sessionId, userAccountName, noOfUserAccounts, userAccountPropertiesRequired}, Me.FindUserAccountOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs for success, fault and cancellation alike, and the Error and Cancelled values are
    ''' passed on unchanged.
    ''' </summary>
    Private Sub OnFindUserAccountOperationCompleted(ByVal arg As Object)
        ' The backing delegate is Nothing when no handler is attached, and the results are then
        ' not passed anywhere.
        If (Not (Me.FindUserAccountCompletedEvent) Is Nothing) Then
            ' Results holds the array at 0, the total at 1 and its flag at 2.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FindUserAccountCompleted(Me, New FindUserAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindComputer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerHostName As String, ByVal noOfComputers As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerPropertiesRequired As ComputerPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfComputersFound As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfComputersFoundSpecified As Boolean) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfComputerProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("computerProperties", IsNullable:=false)> ComputerProperties()
        ' The computer is named by its host name, as in the other ...ByName computer calls.
        Dim results() As Object = Me.Invoke("FindComputer", New Object() {sessionId, computerHostName, noOfComputers, computerPropertiesRequired})
        ' Same reply layout as FindUserAccount: array at 0, total at 1, flag at 2.
        totalNoOfComputersFound = CType(results(1),System.Nullable(Of Long))
        ' The flag is XmlIgnore and set by the serializer; treat totalNoOfComputersFound as absent
        ' when it is False.
        totalNoOfComputersFoundSpecified = CType(results(2),Boolean)
        ' A nil array in the reply gives Nothing rather than an empty array.
        Return CType(results(0),ComputerProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginFindComputer(ByVal sessionId As String, ByVal computerHostName As String, ByVal noOfComputers As Long, ByVal computerPropertiesRequired As ComputerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' computerHostName is sent as given; Nothing goes out as a nil element because the
        ' parameter is marked IsNullable.
        Return Me.BeginInvoke("FindComputer", New Object() {sessionId, computerHostName, noOfComputers, computerPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindComputer(ByVal asyncResult As System.IAsyncResult, ByRef totalNoOfComputersFound As System.Nullable(Of Long), ByRef totalNoOfComputersFoundSpecified As Boolean) As ComputerProperties()
        ' EndInvoke waits for the reply and rethrows a fault, and the outputs are set only if it
        ' returns.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 1 is the total and index 2 its flag, matching the blocking FindComputer.
        totalNoOfComputersFound = CType(results(1),System.Nullable(Of Long))
        totalNoOfComputersFoundSpecified = CType(results(2),Boolean)
        ' Returning the array last lets both outputs be set even when the array itself is Nothing.
        Return CType(results(0),ComputerProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindComputerAsync(ByVal sessionId As String, ByVal computerHostName As String, ByVal noOfComputers As Long, ByVal computerPropertiesRequired As ComputerPropertiesRequired)
        Me.FindComputerAsync(sessionId, computerHostName, noOfComputers, computerPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindComputerAsync(ByVal sessionId As String, ByVal computerHostName As String, ByVal noOfComputers As Long, ByVal computerPropertiesRequired As ComputerPropertiesRequired, ByVal userState As Object)
        If (Me.FindComputerOperationCompleted Is Nothing) Then
            Me.FindComputerOperationCompleted = AddressOf Me.OnFindComputerOperationCompleted
        End If
        ' Without a distinct userState, concurrent FindComputerAsync calls cannot be told apart in
        ' the handler.
        Me.InvokeAsync("FindComputer", New Object() {sessionId, computerHostName, noOfComputers, computerPropertiesRequired}, Me.FindComputerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards to FindComputerCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnFindComputerOperationCompleted(ByVal arg As Object)
        If (Not (Me.FindComputerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FindComputerCompleted(Me, New FindComputerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindUserProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userProfileName As String, ByVal noOfUserProfiles As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUserProfilesFound As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUserProfilesFoundSpecified As Boolean) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfUserProfileProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("userProfileProperties", IsNullable:=false)> UserProfileProperties()
        ' The four inputs go out in the order of the parameter list; the ByRef pair is not sent.
        Dim results() As Object = Me.Invoke("FindUserProfile", New Object() {sessionId, userProfileName, noOfUserProfiles, userProfilePropertiesRequired})
        ' The total sits at index 1, apart from the array, so it can be read even when the array
        ' is Nothing.
        totalNoOfUserProfilesFound = CType(results(1),System.Nullable(Of Long))
        ' False means the reply left out the total, and totalNoOfUserProfilesFound should then be
        ' ignored.
        totalNoOfUserProfilesFoundSpecified = CType(results(2),Boolean)
        ' A nil profile array comes back as Nothing, so check it before taking its Length.
        Return CType(results(0),UserProfileProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginFindUserProfile(ByVal sessionId As String, ByVal userProfileName As String, ByVal noOfUserProfiles As Long, ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' As in BeginFindComputer, only the inputs go in the request, and the outputs are read by
        ' EndFindUserProfile.
        Return Me.BeginInvoke("FindUserProfile", New Object() {sessionId, userProfileName, noOfUserProfiles, userProfilePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindUserProfile(ByVal asyncResult As System.IAsyncResult, ByRef totalNoOfUserProfilesFound As System.Nullable(Of Long), ByRef totalNoOfUserProfilesFoundSpecified As Boolean) As UserProfileProperties()
        ' The IAsyncResult must be the one returned by BeginFindUserProfile.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        totalNoOfUserProfilesFound = CType(results(1),System.Nullable(Of Long))
        totalNoOfUserProfilesFoundSpecified = CType(results(2),Boolean)
        Return CType(results(0),UserProfileProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindUserProfileAsync(ByVal sessionId As String, ByVal userProfileName As String, ByVal noOfUserProfiles As Long, ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired)
        Me.FindUserProfileAsync(sessionId, userProfileName, noOfUserProfiles, userProfilePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindUserProfileAsync(ByVal sessionId As String, ByVal userProfileName As String, ByVal noOfUserProfiles As Long, ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired, ByVal userState As Object)
        If (Me.FindUserProfileOperationCompleted Is Nothing) Then
            Me.FindUserProfileOperationCompleted = AddressOf Me.OnFindUserProfileOperationCompleted
        End If
        ' Completion reaches OnFindUserProfileOperationCompleted through the delegate set up just
        ' above.
        Me.InvokeAsync("FindUserProfile", New Object() {sessionId, userProfileName, noOfUserProfiles, userProfilePropertiesRequired}, Me.FindUserProfileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the untyped callback argument into the typed FindUserProfileCompleted event.
    ''' </summary>
    Private Sub OnFindUserProfileOperationCompleted(ByVal arg As Object)
        If (Not (Me.FindUserProfileCompletedEvent) Is Nothing) Then
            ' The cast matches the object InvokeAsync hands to its callback, and the Results it
            ' holds are not converted here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the array, the total and its flag in the blocking call's order.
            RaiseEvent FindUserProfileCompleted(Me, New FindUserProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
