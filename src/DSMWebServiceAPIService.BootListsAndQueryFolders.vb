' Client-side SOAP proxy for a remote management service, covering unit-group XML, hardware models
' looked up by UUID or host name, query folder ids, paged query-folder and query lists, boot image
' and boot server lists, and a software package list. Most operations come in three forms: a
' blocking call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an
' event-based form through InvokeAsync. The event-based form creates a completion callback field
' on first use, and that callback raises a typed Completed event. Arguments go out as an object
' array in the operation's parameter order. The reply comes back as an object array holding the
' return value at index 0 and any ByRef output at index 1.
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
    Public Function BeginGetUnitGroupsXML(ByVal sessionId As String, ByVal parentGroupName As String, ByVal excludeGroupName As String, ByVal excludeSystemGroups As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request without blocking and returns a handle for EndGetUnitGroupsXML. The
        ' array order sessionId, parentGroupName, excludeGroupName, excludeSystemGroups must match
        ' the operation's parameter order, because the values are bound by position.
        Return Me.BeginInvoke("GetUnitGroupsXML", New Object() {sessionId, parentGroupName, excludeGroupName, excludeSystemGroups}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitGroupsXML(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits for the request if it has not finished yet, and rethrows any failure
        ' from the call here rather than in BeginGetUnitGroupsXML.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 of the reply holds the operation's single return value, the XML text. A
        ' Nothing element casts to a Nothing string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupsXMLAsync(ByVal sessionId As String, ByVal parentGroupName As String, ByVal excludeGroupName As String, ByVal excludeSystemGroups As Boolean)
        ' Passes Nothing as userState, so the Completed event's UserState is Nothing and cannot
        ' tell overlapping calls apart.
        Me.GetUnitGroupsXMLAsync(sessionId, parentGroupName, excludeGroupName, excludeSystemGroups, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupsXMLAsync(ByVal sessionId As String, ByVal parentGroupName As String, ByVal excludeGroupName As String, ByVal excludeSystemGroups As Boolean, ByVal userState As Object)
        ' The completion delegate is built the first time it is needed and then reused by every
        ' later GetUnitGroupsXMLAsync call on this proxy instance.
        If (Me.GetUnitGroupsXMLOperationCompleted Is Nothing) Then
            Me.GetUnitGroupsXMLOperationCompleted = AddressOf Me.OnGetUnitGroupsXMLOperationCompleted
        End If
        ' Returns at once. When the reply arrives, the base class calls the stored delegate, which
        ' leads to OnGetUnitGroupsXMLOperationCompleted with an InvokeCompletedEventArgs.
        Me.InvokeAsync("GetUnitGroupsXML", New Object() {sessionId, parentGroupName, excludeGroupName, excludeSystemGroups}, Me.GetUnitGroupsXMLOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the untyped base-class callback to the typed GetUnitGroupsXMLCompleted event.
    ''' </summary>
    Private Sub OnGetUnitGroupsXMLOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing delegate so that no event-args object is built when nobody has
        ' subscribed. With no handlers the reply is simply dropped.
        If (Not (Me.GetUnitGroupsXMLCompletedEvent) Is Nothing) Then
            ' The base class always hands this callback an InvokeCompletedEventArgs, so the cast
            ' recovers Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards all four values unchanged. The raw Results array is passed along, and its
            ' element 0 carries the XML string when the call succeeded.
            RaiseEvent GetUnitGroupsXMLCompleted(Me, New GetUnitGroupsXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetComputerHWModel(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal computerUUIDs() As String) As <System.Xml.Serialization.XmlArrayAttribute("hwModels", IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> String()
        ' Blocks the calling thread for the full round trip. The attribute marks computerUUIDs as
        ' nullable, so Nothing is sent as a nil array rather than being rejected here.
        Dim results() As Object = Me.Invoke("GetComputerHWModel", New Object() {sessionId, computerUUIDs})
        ' The reply's hwModels array arrives as element 0 and is cast to a string array. Any
        ' pairing between entries and the UUIDs sent is up to the service.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginGetComputerHWModel(ByVal sessionId As String, ByVal computerUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as the blocking GetComputerHWModel: sessionId first, then the UUID
        ' array.
        Return Me.BeginInvoke("GetComputerHWModel", New Object() {sessionId, computerUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetComputerHWModel(ByVal asyncResult As System.IAsyncResult) As String()
        ' Any SOAP fault or transport error from the asynchronous request surfaces here as an
        ' exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts element 0 the same way as the blocking form, so both paths return identical
        ' results.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetComputerHWModelAsync(ByVal sessionId As String, ByVal computerUUIDs() As String)
        ' Delegates to the userState overload with Nothing.
        Me.GetComputerHWModelAsync(sessionId, computerUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetComputerHWModelAsync(ByVal sessionId As String, ByVal computerUUIDs() As String, ByVal userState As Object)
        ' Lazily creates the shared completion delegate. It stays assigned for the lifetime of
        ' this proxy.
        If (Me.GetComputerHWModelOperationCompleted Is Nothing) Then
            Me.GetComputerHWModelOperationCompleted = AddressOf Me.OnGetComputerHWModelOperationCompleted
        End If
        ' Queues the request and returns immediately. The outcome arrives only through
        ' GetComputerHWModelCompleted.
        Me.InvokeAsync("GetComputerHWModel", New Object() {sessionId, computerUUIDs}, Me.GetComputerHWModelOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the GetComputerHWModel request finishes, fails or is cancelled.
    ''' </summary>
    Private Sub OnGetComputerHWModelOperationCompleted(ByVal arg As Object)
        ' Skips event construction when there are no subscribers.
        If (Not (Me.GetComputerHWModelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through, so a handler must check them before using
            ' the results.
            RaiseEvent GetComputerHWModelCompleted(Me, New GetComputerHWModelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetComputerHWModelByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal computerHostNames() As String) As <System.Xml.Serialization.XmlArrayAttribute("hwModels", IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> String()
        ' Same shape as GetComputerHWModel, but keyed by host names. The operation name in the
        ' string selects a different server operation with the same reply element names.
        Dim results() As Object = Me.Invoke("GetComputerHWModelByName", New Object() {sessionId, computerHostNames})
        ' Element 0 is the string array of models returned for the host names.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginGetComputerHWModelByName(ByVal sessionId As String, ByVal computerHostNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Passes sessionId and computerHostNames in the order the blocking method declares them.
        Return Me.BeginInvoke("GetComputerHWModelByName", New Object() {sessionId, computerHostNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetComputerHWModelByName(ByVal asyncResult As System.IAsyncResult) As String()
        ' Waits if needed and rethrows any error raised during the asynchronous call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Mirrors the blocking cast on element 0.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetComputerHWModelByNameAsync(ByVal sessionId As String, ByVal computerHostNames() As String)
        ' Convenience overload with no userState.
        Me.GetComputerHWModelByNameAsync(sessionId, computerHostNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetComputerHWModelByNameAsync(ByVal sessionId As String, ByVal computerHostNames() As String, ByVal userState As Object)
        ' Builds the callback once and reuses it for later calls.
        If (Me.GetComputerHWModelByNameOperationCompleted Is Nothing) Then
            Me.GetComputerHWModelByNameOperationCompleted = AddressOf Me.OnGetComputerHWModelByNameOperationCompleted
        End If
        ' The operation name must match the blocking method's name exactly, or the base class
        ' cannot find the serialization metadata for the request.
        Me.InvokeAsync("GetComputerHWModelByName", New Object() {sessionId, computerHostNames}, Me.GetComputerHWModelByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetComputerHWModelByNameOperationCompleted(ByVal arg As Object)
        ' Avoids allocating event args when no handler is attached.
        If (Not (Me.GetComputerHWModelByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class values in GetComputerHWModelByNameCompletedEventArgs for
            ' subscribers.
            RaiseEvent GetComputerHWModelByNameCompleted(Me, New GetComputerHWModelByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQueryFolderId(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal folderName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentFolderName As String) As <System.Xml.Serialization.XmlElementAttribute("folderId")> Long
        ' Sends the folder name together with its parent folder name, so the lookup can tell apart
        ' folders of the same name under different parents.
        Dim results() As Object = Me.Invoke("GetQueryFolderId", New Object() {sessionId, folderName, parentFolderName})
        ' The folderId reply element is not marked nullable, so element 0 is a boxed Long. CType
        ' unboxes it, and a Nothing element would become 0 under Visual Basic conversion rules.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginGetQueryFolderId(ByVal sessionId As String, ByVal folderName As String, ByVal parentFolderName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order is sessionId, folderName, parentFolderName, matching GetQueryFolderId.
        Return Me.BeginInvoke("GetQueryFolderId", New Object() {sessionId, folderName, parentFolderName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetQueryFolderId(ByVal asyncResult As System.IAsyncResult) As Long
        ' Rethrows any failure from the asynchronous request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unboxes the folder id the same way as the blocking form.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQueryFolderIdAsync(ByVal sessionId As String, ByVal folderName As String, ByVal parentFolderName As String)
        ' Forwards with a Nothing userState.
        Me.GetQueryFolderIdAsync(sessionId, folderName, parentFolderName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQueryFolderIdAsync(ByVal sessionId As String, ByVal folderName As String, ByVal parentFolderName As String, ByVal userState As Object)
        ' Lazily creates the completion delegate shared by later calls.
        If (Me.GetQueryFolderIdOperationCompleted Is Nothing) Then
            Me.GetQueryFolderIdOperationCompleted = AddressOf Me.OnGetQueryFolderIdOperationCompleted
        End If
        ' Sends the same three-element array as the blocking form.
        Me.InvokeAsync("GetQueryFolderId", New Object() {sessionId, folderName, parentFolderName}, Me.GetQueryFolderIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQueryFolderIdOperationCompleted(ByVal arg As Object)
        ' Raises nothing when there are no subscribers.
        If (Not (Me.GetQueryFolderIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the raw Results array, whose element 0 holds the boxed folder
            ' id.
            RaiseEvent GetQueryFolderIdCompleted(Me, New GetQueryFolderIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQueryFolders(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal folderId As Long, ByVal index As Long, ByVal numRequired As Long, ByRef totalNumFolders As Long) As <System.Xml.Serialization.XmlArrayAttribute("queryFolderArray", IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("properties", IsNullable:=false)> QueryFolderProperties()
        ' totalNumFolders is ByRef and is deliberately left out of the request array. It is output
        ' only and never sent to the service.
        Dim results() As Object = Me.Invoke("GetQueryFolders", New Object() {sessionId, folderId, index, numRequired})
        ' Element 1 of the reply is the ByRef output. It is assigned before the array cast, so the
        ' caller's variable is already overwritten if that cast then throws.
        totalNumFolders = CType(results(1),Long)
        ' Element 0 is the page of folder properties. It can be Nothing, because the reply array
        ' is marked nullable.
        Return CType(results(0),QueryFolderProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetQueryFolders(ByVal sessionId As String, ByVal folderId As Long, ByVal index As Long, ByVal numRequired As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes no totalNumFolders. That output only becomes available through
        ' EndGetQueryFolders.
        Return Me.BeginInvoke("GetQueryFolders", New Object() {sessionId, folderId, index, numRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetQueryFolders(ByVal asyncResult As System.IAsyncResult, ByRef totalNumFolders As Long) As QueryFolderProperties()
        ' Blocks until the reply is available and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same order as the blocking form: element 1 goes to the ByRef total, then element 0 is
        ' returned.
        totalNumFolders = CType(results(1),Long)
        Return CType(results(0),QueryFolderProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQueryFoldersAsync(ByVal sessionId As String, ByVal folderId As Long, ByVal index As Long, ByVal numRequired As Long)
        ' Forwards with a Nothing userState.
        Me.GetQueryFoldersAsync(sessionId, folderId, index, numRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQueryFoldersAsync(ByVal sessionId As String, ByVal folderId As Long, ByVal index As Long, ByVal numRequired As Long, ByVal userState As Object)
        ' Lazily creates the completion delegate for query-folder requests.
        If (Me.GetQueryFoldersOperationCompleted Is Nothing) Then
            Me.GetQueryFoldersOperationCompleted = AddressOf Me.OnGetQueryFoldersOperationCompleted
        End If
        ' The four-value request matches BeginGetQueryFolders. Subscribers read the total from
        ' element 1 of Results.
        Me.InvokeAsync("GetQueryFolders", New Object() {sessionId, folderId, index, numRequired}, Me.GetQueryFoldersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQueryFoldersOperationCompleted(ByVal arg As Object)
        ' No event args are built without subscribers.
        If (Not (Me.GetQueryFoldersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Both the folder page and the total travel inside Results, so a typed wrapper is
            ' needed to read them by name.
            RaiseEvent GetQueryFoldersCompleted(Me, New GetQueryFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQueries2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal folderId As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal filterArray As ArrayOfQueryFilter, ByVal sortProperty As QueryProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numQueriesRequired As Long, ByRef totalNumQueries As Long) As <System.Xml.Serialization.XmlArrayAttribute("queryArray", IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("queryProps", IsNullable:=false)> QueryProperties2()
        ' Seven values go out in declared order. filterArray is nullable, while sortProperty and
        ' sortAscending are value types and always sent. totalNumQueries is excluded because it is
        ' output only.
        Dim results() As Object = Me.Invoke("GetQueries2", New Object() {sessionId, folderId, filterArray, sortProperty, sortAscending, index, numQueriesRequired})
        ' The total query count reported by the service is taken from element 1, independent of
        ' how many entries element 0 holds.
        totalNumQueries = CType(results(1),Long)
        ' Element 0 is cast to the QueryProperties2 array. A nil array in the reply casts to
        ' Nothing.
        Return CType(results(0),QueryProperties2())
    End Function
    
    '''<remarks/>
    Public Function BeginGetQueries2(ByVal sessionId As String, ByVal folderId As Long, ByVal filterArray As ArrayOfQueryFilter, ByVal sortProperty As QueryProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numQueriesRequired As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must keep the same seven-value order as GetQueries2, since the values are bound by
        ' position.
        Return Me.BeginInvoke("GetQueries2", New Object() {sessionId, folderId, filterArray, sortProperty, sortAscending, index, numQueriesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetQueries2(ByVal asyncResult As System.IAsyncResult, ByRef totalNumQueries As Long) As QueryProperties2()
        ' Rethrows any exception from the asynchronous request before any output is assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Assigns the total from element 1 before returning the page in element 0.
        totalNumQueries = CType(results(1),Long)
        Return CType(results(0),QueryProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQueries2Async(ByVal sessionId As String, ByVal folderId As Long, ByVal filterArray As ArrayOfQueryFilter, ByVal sortProperty As QueryProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numQueriesRequired As Long)
        ' Forwards every argument unchanged with a Nothing userState.
        Me.GetQueries2Async(sessionId, folderId, filterArray, sortProperty, sortAscending, index, numQueriesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQueries2Async(ByVal sessionId As String, ByVal folderId As Long, ByVal filterArray As ArrayOfQueryFilter, ByVal sortProperty As QueryProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numQueriesRequired As Long, ByVal userState As Object)
        ' Creates the completion delegate only once per proxy.
        If (Me.GetQueries2OperationCompleted Is Nothing) Then
            Me.GetQueries2OperationCompleted = AddressOf Me.OnGetQueries2OperationCompleted
        End If
        ' The request array is identical to the blocking and Begin forms.
        Me.InvokeAsync("GetQueries2", New Object() {sessionId, folderId, filterArray, sortProperty, sortAscending, index, numQueriesRequired}, Me.GetQueries2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQueries2OperationCompleted(ByVal arg As Object)
        ' Does nothing if no handler is attached.
        If (Not (Me.GetQueries2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The total count reaches subscribers only through the Results array inside
            ' GetQueries2CompletedEventArgs.
            RaiseEvent GetQueries2Completed(Me, New GetQueries2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBootImageList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bootservername As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal filterArray As ArrayOfBootImageFilter, ByVal sortProperty As BootImageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numImagesRequired As Long, ByVal refreshList As Boolean, ByRef totalNumImages As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("biProps", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("biPropsArray", IsNullable:=true)> BootImageProperties()
        ' Nine values are sent. isBootServerSupplied travels alongside bootservername as a
        ' separate flag, so both must be set consistently by the caller. refreshList is passed
        ' through untouched.
        Dim results() As Object = Me.Invoke("GetBootImageList2", New Object() {sessionId, isBootServerSupplied, bootservername, filterArray, sortProperty, sortAscending, index, numImagesRequired, refreshList})
        ' Element 1 carries the total image count as the ByRef output.
        totalNumImages = CType(results(1),Long)
        ' Element 0 is the image page, mapped from the biPropsArray and biProps reply elements.
        Return CType(results(0),BootImageProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetBootImageList2(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootservername As String, ByVal filterArray As ArrayOfBootImageFilter, ByVal sortProperty As BootImageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numImagesRequired As Long, ByVal refreshList As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The nine-value order must stay aligned with GetBootImageList2, since position decides
        ' which parameter each value binds to.
        Return Me.BeginInvoke("GetBootImageList2", New Object() {sessionId, isBootServerSupplied, bootservername, filterArray, sortProperty, sortAscending, index, numImagesRequired, refreshList}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetBootImageList2(ByVal asyncResult As System.IAsyncResult, ByRef totalNumImages As Long) As BootImageProperties()
        ' Waits for and rethrows any failure from the pending request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Writes the total before returning the page, matching the blocking form.
        totalNumImages = CType(results(1),Long)
        Return CType(results(0),BootImageProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBootImageList2Async(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootservername As String, ByVal filterArray As ArrayOfBootImageFilter, ByVal sortProperty As BootImageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numImagesRequired As Long, ByVal refreshList As Boolean)
        ' Forwards with a Nothing userState.
        Me.GetBootImageList2Async(sessionId, isBootServerSupplied, bootservername, filterArray, sortProperty, sortAscending, index, numImagesRequired, refreshList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBootImageList2Async(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootservername As String, ByVal filterArray As ArrayOfBootImageFilter, ByVal sortProperty As BootImageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numImagesRequired As Long, ByVal refreshList As Boolean, ByVal userState As Object)
        ' Builds the completion delegate on the first call and then reuses it.
        If (Me.GetBootImageList2OperationCompleted Is Nothing) Then
            Me.GetBootImageList2OperationCompleted = AddressOf Me.OnGetBootImageList2OperationCompleted
        End If
        ' Returns immediately. Results, including the total, arrive through
        ' GetBootImageList2Completed.
        Me.InvokeAsync("GetBootImageList2", New Object() {sessionId, isBootServerSupplied, bootservername, filterArray, sortProperty, sortAscending, index, numImagesRequired, refreshList}, Me.GetBootImageList2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBootImageList2OperationCompleted(ByVal arg As Object)
        ' Skips raising when there are no subscribers.
        If (Not (Me.GetBootImageList2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error pass through so handlers can tell an aborted list request from a
            ' real result.
            RaiseEvent GetBootImageList2Completed(Me, New GetBootImageList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBootServerList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal filterArray As ArrayOfBootServerFilter, ByVal sortProperty As BootServerProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numServersRequired As Long, ByVal refreshList As Boolean, ByRef totalNumServers As Long) As <System.Xml.Serialization.XmlArrayAttribute("bsPropsArray", IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("bsProps", IsNullable:=false)> BootServerProperties()
        ' Seven values are sent. totalNumServers is omitted because the service only returns it.
        Dim results() As Object = Me.Invoke("GetBootServerList2", New Object() {sessionId, filterArray, sortProperty, sortAscending, index, numServersRequired, refreshList})
        ' Element 1 of the reply supplies the total server count.
        totalNumServers = CType(results(1),Long)
        ' Element 0 holds the server page, which may be Nothing because the reply array is
        ' nullable.
        Return CType(results(0),BootServerProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetBootServerList2(ByVal sessionId As String, ByVal filterArray As ArrayOfBootServerFilter, ByVal sortProperty As BootServerProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numServersRequired As Long, ByVal refreshList As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same order as GetBootServerList2: filters, then sort settings, then paging values, then
        ' the refresh flag.
        Return Me.BeginInvoke("GetBootServerList2", New Object() {sessionId, filterArray, sortProperty, sortAscending, index, numServersRequired, refreshList}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetBootServerList2(ByVal asyncResult As System.IAsyncResult, ByRef totalNumServers As Long) As BootServerProperties()
        ' Rethrows any error raised by the asynchronous call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Assigns the ByRef total from element 1 before returning element 0.
        totalNumServers = CType(results(1),Long)
        Return CType(results(0),BootServerProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBootServerList2Async(ByVal sessionId As String, ByVal filterArray As ArrayOfBootServerFilter, ByVal sortProperty As BootServerProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numServersRequired As Long, ByVal refreshList As Boolean)
        ' Convenience overload that supplies a Nothing userState.
        Me.GetBootServerList2Async(sessionId, filterArray, sortProperty, sortAscending, index, numServersRequired, refreshList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBootServerList2Async(ByVal sessionId As String, ByVal filterArray As ArrayOfBootServerFilter, ByVal sortProperty As BootServerProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numServersRequired As Long, ByVal refreshList As Boolean, ByVal userState As Object)
        ' Lazily creates the completion delegate for server-list requests.
        If (Me.GetBootServerList2OperationCompleted Is Nothing) Then
            Me.GetBootServerList2OperationCompleted = AddressOf Me.OnGetBootServerList2OperationCompleted
        End If
        ' Uses the same seven-value request array as the other two forms.
        Me.InvokeAsync("GetBootServerList2", New Object() {sessionId, filterArray, sortProperty, sortAscending, index, numServersRequired, refreshList}, Me.GetBootServerList2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBootServerList2OperationCompleted(ByVal arg As Object)
        ' Returns without raising when the event has no handlers.
        If (Not (Me.GetBootServerList2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the raw Results array holding both the server page and the total.
            RaiseEvent GetBootServerList2Completed(Me, New GetBootServerList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal filterArray As ArrayOfSoftwarePackageFilter, ByVal sortProperty As SoftwarePackageProperty, ByVal sortAscending As Boolean, ByVal index As Long, ByVal numPackagesRequired As Long, ByVal refreshList As Boolean, ByRef totalNumPackages As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackagePropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("swPkgArray", IsNullable:=true)> SoftwarePackageProperties2()
        ' Nine values go out, including a SoftwarePackagePropertiesRequired object. That object is
        ' marked nullable, so Nothing is sent as nil rather than rejected locally.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageList", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, filterArray, sortProperty, sortAscending, index, numPackagesRequired, refreshList})
        ' As with the other paged lists, element 1 is the total and is written to the caller's
        ' variable first.
        totalNumPackages = CType(results(1),Long)
        ' Element 0 is the package page, mapped from the swPkgArray wrapper and its
        ' softwarePackagePropertiesArray items.
        Return CType(results(0),SoftwarePackageProperties2())
    End Function
    
End Class
