' Calls a remote management SOAP service: paged lists of unit software jobs, package installations
' and group procedures, one procedure fetch, an authenticated URI lookup, two login operations and
' a challenge/authenticate exchange. Each operation is offered in up to three forms, all built on
' the inherited SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and event-based Async overloads through InvokeAsync and a private
' completion handler. Every form sends the same positional parameter array and reads the same
' positional results array, where slot 0 is the return value and later slots are the ByRef outputs
' in declaration order. Completion callback fields are filled on the first Async call and reused
' after that. Most operations take a session string first, the kind of value the login and
' challenge calls return.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedure4(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetSoftwarePackageProcedure4 without blocking and returns the IAsyncResult that
        ' EndGetSoftwarePackageProcedure4 needs. The callback runs when the reply arrives, and
        ' asyncState comes back through the result. The base class uses the operation name string
        ' to find the SOAP mapping, so it must stay identical to the name of the attributed method
        ' for this operation.
        Return Me.BeginInvoke("GetSoftwarePackageProcedure4", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedure4(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties4
        ' EndInvoke blocks until the call started by the Begin method has finished. Any SOAP fault
        ' or transport error is rethrown here, not inside the callback, so callers must wrap the
        ' End call rather than the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 holds the deserialized return element. A nil element comes back as Nothing, and
        ' CType passes Nothing through unchanged, so callers must check for it.
        Return CType(results(0),SoftwarePackageProcedureProperties4)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedure4Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2)
        ' Forwards with a Nothing userState, so handlers receive Nothing as UserState and cannot
        ' tell concurrent calls of this operation apart by it.
        Me.GetSoftwarePackageProcedure4Async(sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedure4Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal userState As Object)
        ' The delegate is built once and stored in the field, so later calls reuse the same
        ' callback instead of creating one per call. The check also makes the handler wiring
        ' independent of which Async overload runs first.
        If (Me.GetSoftwarePackageProcedure4OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedure4OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedure4OperationCompleted
        End If
        ' InvokeAsync returns at once, and the base class later calls the stored handler with an
        ' InvokeCompletedEventArgs. The base class tracks pending calls by userState and rejects a
        ' state that still belongs to an unfinished call, so overlapping calls need distinct
        ' states.
        Me.InvokeAsync("GetSoftwarePackageProcedure4", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, Me.GetSoftwarePackageProcedure4OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion callback into the public GetSoftwarePackageProcedure4Completed
    ''' event by wrapping the base class results in operation-specific event args.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedure4OperationCompleted(ByVal arg As Object)
        ' The hidden CompletedEvent backing field is Nothing while no handler is attached, so the
        ' cast and the args allocation are skipped when nobody listens.
        If (Not (Me.GetSoftwarePackageProcedure4CompletedEvent) Is Nothing) Then
            ' This handler is reached only through the callback passed to InvokeAsync, which
            ' supplies an InvokeCompletedEventArgs, and the direct cast relies on that.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded unchanged. The event therefore also
            ' fires for failed and cancelled calls, and handlers must check Error and Cancelled
            ' before they read any result.
            RaiseEvent GetSoftwarePackageProcedure4Completed(Me, New GetSoftwarePackageProcedure4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitSoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal propsRequired As UnitSoftwareJobPropertiesRequired, ByVal index As Long, ByVal numJobsRequired As Long, ByRef totalNumJobs As Integer) As <System.Xml.Serialization.XmlArrayAttribute("unitSoftwareJobs", IsNullable:=true), _
     System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobProperties", IsNullable:=false)> UnitSoftwareJobProperties3()
        ' totalNumJobs is ByRef but only returned, never sent, so the request holds five values.
        ' Their order must match the attributed parameters, because Invoke pairs array entries
        ' with parameters by position when it builds the wrapped body.
        Dim results() As Object = Me.Invoke("GetUnitSoftwareJobList", New Object() {sessionId, unitId, propsRequired, index, numJobsRequired})
        ' Slot 1 is the first output after the return value. A reply carrying a job array and the
        ' count 60 gives results as {array, 60}, so totalNumJobs becomes 60. The count is an
        ' Integer, although index and numJobsRequired are sent as Long.
        totalNumJobs = CType(results(1),Integer)
        ' The array is Nothing, not empty, when the server sends a nil unitSoftwareJobs element,
        ' because the return is declared nullable.
        Return CType(results(0),UnitSoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitSoftwareJobList(ByVal sessionId As String, ByVal unitId As String, ByVal propsRequired As UnitSoftwareJobPropertiesRequired, ByVal index As Long, ByVal numJobsRequired As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same five values as the blocking call. totalNumJobs has no slot here because
        ' it is only an output, and it is available only from EndGetUnitSoftwareJobList.
        Return Me.BeginInvoke("GetUnitSoftwareJobList", New Object() {sessionId, unitId, propsRequired, index, numJobsRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitSoftwareJobList(ByVal asyncResult As System.IAsyncResult, ByRef totalNumJobs As Integer) As UnitSoftwareJobProperties3()
        ' EndInvoke rethrows any failure of the call begun by BeginGetUnitSoftwareJobList.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the same positions as the blocking call: slot 1 is the count and slot 0 is the
        ' page of jobs.
        totalNumJobs = CType(results(1),Integer)
        Return CType(results(0),UnitSoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal propsRequired As UnitSoftwareJobPropertiesRequired, ByVal index As Long, ByVal numJobsRequired As Long)
        ' Forwards with a Nothing userState, so handlers cannot tell overlapping calls of this
        ' operation apart by UserState.
        Me.GetUnitSoftwareJobListAsync(sessionId, unitId, propsRequired, index, numJobsRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal propsRequired As UnitSoftwareJobPropertiesRequired, ByVal index As Long, ByVal numJobsRequired As Long, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it in the field for every later call.
        If (Me.GetUnitSoftwareJobListOperationCompleted Is Nothing) Then
            Me.GetUnitSoftwareJobListOperationCompleted = AddressOf Me.OnGetUnitSoftwareJobListOperationCompleted
        End If
        ' The five request values match the blocking form. The count output reaches handlers only
        ' through the completed event args.
        Me.InvokeAsync("GetUnitSoftwareJobList", New Object() {sessionId, unitId, propsRequired, index, numJobsRequired}, Me.GetUnitSoftwareJobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetUnitSoftwareJobListCompleted with the raw results, error, cancel flag and user
    ''' state from the base class.
    ''' </summary>
    Private Sub OnGetUnitSoftwareJobListOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is subscribed to the event.
        If (Not (Me.GetUnitSoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUnitSoftwareJobListCompleted(Me, New GetUnitSoftwareJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageInstallationList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal index As Long, ByVal numInstallationsRequired As Long, ByRef totalNumInstallations As Integer) As <System.Xml.Serialization.XmlArrayAttribute("softwarePackageInstallationsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobProperties", IsNullable:=false)> UnitSoftwareJobProperties3()
        ' Sends six values. unitGroupId sits between the package id and the properties selector,
        ' and this order must match the attributed parameters because Invoke maps them by
        ' position. totalNumInstallations is output only.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageInstallationList", New Object() {sessionId, softwarePackageId, unitGroupId, unitSoftwareJobPropertiesRequired, index, numInstallationsRequired})
        ' Slot 1 is the installation count that the server reports beside the returned array.
        totalNumInstallations = CType(results(1),Integer)
        ' Items are read from unitSoftwareJobProperties elements inside
        ' softwarePackageInstallationsReturn, the same item type the unit job list returns. A nil
        ' wrapper yields Nothing.
        Return CType(results(0),UnitSoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageInstallationList(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal unitGroupId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal index As Long, ByVal numInstallationsRequired As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same six values as the blocking call. The count becomes available only from
        ' EndGetSoftwarePackageInstallationList.
        Return Me.BeginInvoke("GetSoftwarePackageInstallationList", New Object() {sessionId, softwarePackageId, unitGroupId, unitSoftwareJobPropertiesRequired, index, numInstallationsRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageInstallationList(ByVal asyncResult As System.IAsyncResult, ByRef totalNumInstallations As Integer) As UnitSoftwareJobProperties3()
        ' Any fault from the call begun by BeginGetSoftwarePackageInstallationList surfaces at
        ' this line.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot layout as the blocking form: slot 1 is the count and slot 0 is the array.
        totalNumInstallations = CType(results(1),Integer)
        Return CType(results(0),UnitSoftwareJobProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageInstallationListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal unitGroupId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal index As Long, ByVal numInstallationsRequired As Long)
        ' Forwards with a Nothing userState.
        Me.GetSoftwarePackageInstallationListAsync(sessionId, softwarePackageId, unitGroupId, unitSoftwareJobPropertiesRequired, index, numInstallationsRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageInstallationListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal unitGroupId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal index As Long, ByVal numInstallationsRequired As Long, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it afterwards.
        If (Me.GetSoftwarePackageInstallationListOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageInstallationListOperationCompleted = AddressOf Me.OnGetSoftwarePackageInstallationListOperationCompleted
        End If
        ' Returns immediately. The result arrives through
        ' GetSoftwarePackageInstallationListCompleted.
        Me.InvokeAsync("GetSoftwarePackageInstallationList", New Object() {sessionId, softwarePackageId, unitGroupId, unitSoftwareJobPropertiesRequired, index, numInstallationsRequired}, Me.GetSoftwarePackageInstallationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the base class completion data in GetSoftwarePackageInstallationListCompletedEventArgs
    ''' and raises the event.
    ''' </summary>
    Private Sub OnGetSoftwarePackageInstallationListOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.GetSoftwarePackageInstallationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageInstallationListCompleted(Me, New GetSoftwarePackageInstallationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureGroupProcedureList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal propsRequried As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByRef totalNumProcs As Integer) As <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("procedureProperties", IsNullable:=true)> SoftwarePackageProcedureProperties4()
        ' In the wrapped style the parameter name becomes the XML element name, so the spelling
        ' propsRequried is part of the message the server receives. Renaming it changes the
        ' request body. totalNumProcs is output only, so five values are sent.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureGroupProcedureList", New Object() {sessionId, softwarePackageProcedureGroupId, propsRequried, index, numProcsRequired})
        ' Slot 1 carries the total procedure count as an Integer, separate from the array in slot
        ' 0.
        totalNumProcs = CType(results(1),Integer)
        ' Items are read from softwarePackageProcedurePropertiesArray elements inside
        ' procedureProperties, as the return attributes declare. A nil wrapper gives Nothing.
        Return CType(results(0),SoftwarePackageProcedureProperties4())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedureGroupProcedureList(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal propsRequried As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The five request values match the blocking call, including the propsRequried element
        ' name.
        Return Me.BeginInvoke("GetSoftwarePackageProcedureGroupProcedureList", New Object() {sessionId, softwarePackageProcedureGroupId, propsRequried, index, numProcsRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedureGroupProcedureList(ByVal asyncResult As System.IAsyncResult, ByRef totalNumProcs As Integer) As SoftwarePackageProcedureProperties4()
        ' EndInvoke waits for the call begun by BeginGetSoftwarePackageProcedureGroupProcedureList
        ' and rethrows its errors.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the count from slot 1, exactly as the blocking form does.
        totalNumProcs = CType(results(1),Integer)
        Return CType(results(0),SoftwarePackageProcedureProperties4())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureGroupProcedureListAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal propsRequried As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long)
        ' Forwards with a Nothing userState.
        Me.GetSoftwarePackageProcedureGroupProcedureListAsync(sessionId, softwarePackageProcedureGroupId, propsRequried, index, numProcsRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureGroupProcedureListAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal propsRequried As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it in the field.
        If (Me.GetSoftwarePackageProcedureGroupProcedureListOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureGroupProcedureListOperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureGroupProcedureListOperationCompleted
        End If
        ' Returns at once. Handlers receive the array and the count through the completed event
        ' args.
        Me.InvokeAsync("GetSoftwarePackageProcedureGroupProcedureList", New Object() {sessionId, softwarePackageProcedureGroupId, propsRequried, index, numProcsRequired}, Me.GetSoftwarePackageProcedureGroupProcedureListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetSoftwarePackageProcedureGroupProcedureListCompleted with the base class results,
    ''' error, cancel flag and user state.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedureGroupProcedureListOperationCompleted(ByVal arg As Object)
        ' Only builds event args when a handler is subscribed.
        If (Not (Me.GetSoftwarePackageProcedureGroupProcedureListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageProcedureGroupProcedureListCompleted(Me, New GetSoftwarePackageProcedureGroupProcedureListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAuthenticatedURI(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("authURI", IsNullable:=true)> String
        ' Only the session string is sent. The reply's authURI element is returned, and it is
        ' Nothing when the server marks it nil.
        Dim results() As Object = Me.Invoke("GetAuthenticatedURI", New Object() {sessionId})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginGetAuthenticatedURI(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The single-value request matches the blocking call, and the string comes back only
        ' through EndGetAuthenticatedURI.
        Return Me.BeginInvoke("GetAuthenticatedURI", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAuthenticatedURI(ByVal asyncResult As System.IAsyncResult) As String
        ' Any error of the asynchronous call is rethrown here before slot 0 is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAuthenticatedURIAsync(ByVal sessionId As String)
        ' Forwards with a Nothing userState.
        Me.GetAuthenticatedURIAsync(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAuthenticatedURIAsync(ByVal sessionId As String, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it for later calls.
        If (Me.GetAuthenticatedURIOperationCompleted Is Nothing) Then
            Me.GetAuthenticatedURIOperationCompleted = AddressOf Me.OnGetAuthenticatedURIOperationCompleted
        End If
        Me.InvokeAsync("GetAuthenticatedURI", New Object() {sessionId}, Me.GetAuthenticatedURIOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetAuthenticatedURICompleted from the base class completion data.
    ''' </summary>
    Private Sub OnGetAuthenticatedURIOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAuthenticatedURICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAuthenticatedURICompleted(Me, New GetAuthenticatedURICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Login3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal manager As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal locale As String) As <System.Xml.Serialization.XmlElementAttribute("sessionId", IsNullable:=true)> String
        ' Sends user name, password, manager and locale in that order inside the SOAP body, each
        ' as a nillable element. The wrapper element is named after the method, so Login3 and
        ' Login4 reach different server operations even though their messages have the same shape.
        ' The return is the element named sessionId.
        Dim results() As Object = Me.Invoke("Login3", New Object() {userName, password, manager, locale})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginLogin3(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal locale As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four request values as the blocking Login3. The session string is available only
        ' from EndLogin3.
        Return Me.BeginInvoke("Login3", New Object() {userName, password, manager, locale}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndLogin3(ByVal asyncResult As System.IAsyncResult) As String
        ' Login failures reported by the server as SOAP faults are rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Login3Async(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal locale As String)
        ' Forwards with a Nothing userState.
        Me.Login3Async(userName, password, manager, locale, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Login3Async(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal locale As String, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it for later Login3Async calls.
        If (Me.Login3OperationCompleted Is Nothing) Then
            Me.Login3OperationCompleted = AddressOf Me.OnLogin3OperationCompleted
        End If
        Me.InvokeAsync("Login3", New Object() {userName, password, manager, locale}, Me.Login3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Login3Completed from the base class completion data, including any error.
    ''' </summary>
    Private Sub OnLogin3OperationCompleted(ByVal arg As Object)
        If (Not (Me.Login3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Login3Completed(Me, New Login3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Login4(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal password As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal manager As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal locale As String) As <System.Xml.Serialization.XmlElementAttribute("sessionId", IsNullable:=true)> String
        ' Same request layout as Login3 but a different operation name and wrapper element. The
        ' return is again the element named sessionId.
        Dim results() As Object = Me.Invoke("Login4", New Object() {userName, password, manager, locale})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginLogin4(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal locale As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same four values as the blocking Login4. The session string comes only from
        ' EndLogin4.
        Return Me.BeginInvoke("Login4", New Object() {userName, password, manager, locale}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndLogin4(ByVal asyncResult As System.IAsyncResult) As String
        ' Any login fault from the asynchronous call is rethrown here before slot 0 is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Login4Async(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal locale As String)
        ' Forwards with a Nothing userState.
        Me.Login4Async(userName, password, manager, locale, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Login4Async(ByVal userName As String, ByVal password As String, ByVal manager As String, ByVal locale As String, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it afterwards.
        If (Me.Login4OperationCompleted Is Nothing) Then
            Me.Login4OperationCompleted = AddressOf Me.OnLogin4OperationCompleted
        End If
        Me.InvokeAsync("Login4", New Object() {userName, password, manager, locale}, Me.Login4OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises Login4Completed from the base class completion data, including any error.
    ''' </summary>
    Private Sub OnLogin4OperationCompleted(ByVal arg As Object)
        If (Not (Me.Login4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Login4Completed(Me, New Login4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WSChallenge2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal manager As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal locale As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal negotiateData As AuthenticationData, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef authenticationData As String) As <System.Xml.Serialization.XmlElementAttribute("size")> Long
        ' sessionId is ByRef and is both sent and overwritten from the reply, so the caller's
        ' variable is replaced after the call. authenticationData is output only, while
        ' negotiateData is the input. Five values go out and three come back.
        Dim results() As Object = Me.Invoke("WSChallenge2", New Object() {sessionId, manager, locale, compRequiresAuthentication, negotiateData})
        ' Results are {size, sessionId, authenticationData}. A reply of {128, "s2", "d"} sets
        ' sessionId to "s2", authenticationData to "d" and returns 128.
        sessionId = CType(results(1),String)
        ' Slot 2 is the second ByRef output, read in declaration order after sessionId.
        authenticationData = CType(results(2),String)
        ' The return value, from the reply element named size, is converted to Long.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginWSChallenge2(ByVal sessionId As String, ByVal manager As String, ByVal locale As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, ByVal negotiateData As AuthenticationData, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Here sessionId is passed by value. The server's replacement session and the
        ' authentication data are delivered only through EndWSChallenge2 or the completed event.
        Return Me.BeginInvoke("WSChallenge2", New Object() {sessionId, manager, locale, compRequiresAuthentication, negotiateData}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndWSChallenge2(ByVal asyncResult As System.IAsyncResult, ByRef sessionId As String, ByRef authenticationData As String) As Long
        ' EndInvoke rethrows any challenge failure before either output is assigned, so the
        ' caller's ByRef variables keep their old values when it throws.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same slot layout as the blocking call: slot 1 is the new session id.
        sessionId = CType(results(1),String)
        ' Slot 2 is the returned authentication data.
        authenticationData = CType(results(2),String)
        ' Slot 0 is the size value.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub WSChallenge2Async(ByVal sessionId As String, ByVal manager As String, ByVal locale As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, ByVal negotiateData As AuthenticationData)
        ' Forwards with a Nothing userState.
        Me.WSChallenge2Async(sessionId, manager, locale, compRequiresAuthentication, negotiateData, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WSChallenge2Async(ByVal sessionId As String, ByVal manager As String, ByVal locale As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, ByVal negotiateData As AuthenticationData, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it in the field.
        If (Me.WSChallenge2OperationCompleted Is Nothing) Then
            Me.WSChallenge2OperationCompleted = AddressOf Me.OnWSChallenge2OperationCompleted
        End If
        ' The five request values match the blocking form. The updated session and data reach
        ' handlers only through the event args.
        Me.InvokeAsync("WSChallenge2", New Object() {sessionId, manager, locale, compRequiresAuthentication, negotiateData}, Me.WSChallenge2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises WSChallenge2Completed with the base class results array, which holds the size,
    ''' session id and authentication data slots.
    ''' </summary>
    Private Sub OnWSChallenge2OperationCompleted(ByVal arg As Object)
        If (Not (Me.WSChallenge2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent WSChallenge2Completed(Me, New WSChallenge2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WSAuthenticate(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal manager As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal authenticationData As AuthenticationData, ByRef bAuthorized As Boolean) As <System.Xml.Serialization.XmlElementAttribute("WSAuthenticateReturn", IsNullable:=true)> String
        ' bAuthorized is never sent; it is only filled from the response, at index 1 after
        ' the return value.
        Dim results() As Object = Me.Invoke("WSAuthenticate", New Object() {sessionId, manager, compRequiresAuthentication, authenticationData})
        bAuthorized = CType(results(1),Boolean)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginWSAuthenticate(ByVal sessionId As String, ByVal manager As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, ByVal authenticationData As AuthenticationData, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same four values as the blocking call. bAuthorized has no slot in the request
        ' and comes back only through EndWSAuthenticate.
        Return Me.BeginInvoke("WSAuthenticate", New Object() {sessionId, manager, compRequiresAuthentication, authenticationData}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndWSAuthenticate(ByVal asyncResult As System.IAsyncResult, ByRef bAuthorized As Boolean) As String
        ' EndInvoke rethrows any fault before bAuthorized is assigned, so the caller's variable is
        ' left untouched on failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 1 holds the authorization flag, and slot 0 holds the WSAuthenticateReturn string.
        bAuthorized = CType(results(1),Boolean)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub WSAuthenticateAsync(ByVal sessionId As String, ByVal manager As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, ByVal authenticationData As AuthenticationData)
        ' Forwards with a Nothing userState.
        Me.WSAuthenticateAsync(sessionId, manager, compRequiresAuthentication, authenticationData, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WSAuthenticateAsync(ByVal sessionId As String, ByVal manager As String, ByVal compRequiresAuthentication As CompRequiresAuthentication, ByVal authenticationData As AuthenticationData, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it for later calls.
        If (Me.WSAuthenticateOperationCompleted Is Nothing) Then
            Me.WSAuthenticateOperationCompleted = AddressOf Me.OnWSAuthenticateOperationCompleted
        End If
        ' Returns immediately. The flag and the string reach handlers through
        ' WSAuthenticateCompletedEventArgs.
        Me.InvokeAsync("WSAuthenticate", New Object() {sessionId, manager, compRequiresAuthentication, authenticationData}, Me.WSAuthenticateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises WSAuthenticateCompleted from the base class completion data, and only when a handler
    ''' is attached.
    ''' </summary>
    Private Sub OnWSAuthenticateOperationCompleted(ByVal arg As Object)
        If (Not (Me.WSAuthenticateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent WSAuthenticateCompleted(Me, New WSAuthenticateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
