' A stand-in for the management server's SOAP web service, not part of the program: one
' operation of the proxy, its request and reply taken from the proxy's own attributes.

Friend Class Operation

    Public ReadOnly Method As MethodInfo
    Public ReadOnly ResultName As String
    ' The members in wire order: the request's are what Invoke sends (the ByVal parameters and
    ' the ByRef ones before the last ByVal one), the reply's the return value, then every ByRef.
    Public ReadOnly RequestMembers As XmlReflectionMember()
    Public ReadOnly ReplyMembers As XmlReflectionMember()
    Private ReadOnly Serializers As XmlSerializer()

    Private Shared ReadOnly Known As New Dictionary(Of String, Operation)

    ' The operation whose request element is elementName, built once and kept.
    Public Shared Function Named(ByVal elementName As String) As Operation
        SyncLock Known
            Dim op As Operation = Nothing
            If Not Known.TryGetValue(elementName, op) Then
                Dim method = GetType(DSMWebServiceAPIService).GetMethods().FirstOrDefault(Function(m) elementName = RequestName(m))
                If method Is Nothing Then Throw New Fault("unknown operation")
                op = New Operation(method)
                Known.Add(elementName, op)
            End If
            Return op
        End SyncLock
    End Function

    Private Shared Function RequestName(ByVal method As MethodInfo) As String
        Dim soap = method.GetCustomAttribute(Of SoapDocumentMethodAttribute)()
        If soap Is Nothing Then Return Nothing
        Return If(String.IsNullOrEmpty(soap.RequestElementName), method.Name, soap.RequestElementName)
    End Function

    Private Sub New(ByVal method As MethodInfo)
        Me.Method = method
        ResultName = method.Name & "Result"
        Dim params = method.GetParameters()
        Dim lastSent = Array.FindLastIndex(params, Function(p) Not p.ParameterType.IsByRef)
        RequestMembers = params.Take(lastSent + 1).Select(Function(p) Member(p.Name, p.ParameterType, p)).ToArray()
        Dim reply = params.Where(Function(p) p.ParameterType.IsByRef).Select(Function(p) Member(p.Name, p.ParameterType, p))
        If method.ReturnType IsNot GetType(Void) Then reply = {Member(ResultName, method.ReturnType, method.ReturnParameter)}.Concat(reply)
        ReplyMembers = reply.ToArray()

        Dim soap = method.GetCustomAttribute(Of SoapDocumentMethodAttribute)()
        Dim binding = method.DeclaringType.GetCustomAttribute(Of System.Web.Services.WebServiceBindingAttribute)()
        Dim responseName = If(String.IsNullOrEmpty(soap.ResponseElementName), method.Name & "Response", soap.ResponseElementName)
        Dim importer As New XmlReflectionImporter(binding.Namespace)
        ' One FromMappings call each: a request and a reply of the same member types share a
        ' mapping key, which one call refuses.
        Serializers = {
            importer.ImportMembersMapping(RequestName(method), If(String.IsNullOrEmpty(soap.RequestNamespace), binding.Namespace, soap.RequestNamespace), RequestMembers, True),
            importer.ImportMembersMapping(responseName, If(String.IsNullOrEmpty(soap.ResponseNamespace), binding.Namespace, soap.ResponseNamespace), ReplyMembers, True)
        }.Select(Function(mapping) XmlSerializer.FromMappings({mapping})(0)).ToArray()
    End Sub

    Private Shared Function Member(ByVal name As String, ByVal type As Type, ByVal attributes As ICustomAttributeProvider) As XmlReflectionMember
        Return New XmlReflectionMember With {
            .MemberName = name,
            .MemberType = If(type.IsByRef, type.GetElementType(), type),
            .XmlAttributes = New XmlAttributes(attributes)}
    End Function

    Public ReadOnly Property Name As String
        Get
            Return Method.Name
        End Get
    End Property

    ' The request's values by parameter name, read from the reader standing on its element.
    Public Function Read(ByVal reader As XmlReader) As Dictionary(Of String, Object)
        Dim values = CType(Serializers(0).Deserialize(reader), Object())
        Dim sent As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i = 0 To RequestMembers.Length - 1
            sent(RequestMembers(i).MemberName) = If(i < values.Length, values(i), Nothing)
        Next
        Return sent
    End Function

    ' The reply with empty values, by member name.
    Public Function EmptyReply() As Dictionary(Of String, Object)
        Dim reply As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each m In ReplyMembers
            reply(m.MemberName) = Empty(m.MemberType)
        Next
        Return reply
    End Function

    Public Sub Write(ByVal writer As XmlWriter, ByVal reply As Dictionary(Of String, Object))
        Serializers(1).Serialize(writer, ReplyMembers.Select(Function(m) reply(m.MemberName)).ToArray())
    End Sub

    Public Function ReplyType(ByVal name As String) As Type
        Return ReplyMembers.Where(Function(m) String.Equals(m.MemberName, name, StringComparison.OrdinalIgnoreCase)).Select(Function(m) m.MemberType).FirstOrDefault()
    End Function

    ' Sets a reply member, where the reply has it, and its ...Specified flag.
    Public Sub Put(ByVal reply As Dictionary(Of String, Object), ByVal name As String, ByVal value As Object)
        Dim type = ReplyType(name)
        If type Is Nothing Then Return
        reply(name) = Fit(value, type)
        If ReplyType(name & "Specified") Is GetType(Boolean) Then reply(name & "Specified") = True
    End Sub

    ' value as a type, or Nothing where it does not convert.
    Public Shared Function Fit(ByVal value As Object, ByVal type As Type) As Object
        type = If(Nullable.GetUnderlyingType(type), type)
        If value Is Nothing OrElse type.IsInstanceOfType(value) Then Return value
        Try
            Return Convert.ChangeType(value, type)
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            Return Nothing
        End Try
    End Function

    ' A class of the proxy's, whose public properties carry an object's values.
    Public Shared Function IsBag(ByVal type As Type) As Boolean
        Return type IsNot Nothing AndAlso type.IsClass AndAlso Not type.IsArray AndAlso Not type.IsAbstract AndAlso type.Assembly Is GetType(DSMWebServiceAPIService).Assembly
    End Function

    Public Shared Function Empty(ByVal type As Type) As Object
        If type Is GetType(String) Then Return ""
        If type.IsArray Then Return Array.CreateInstance(type.GetElementType(), 0)
        If Nullable.GetUnderlyingType(type) Is Nothing AndAlso (type.IsValueType OrElse IsBag(type)) Then Return Activator.CreateInstance(type)
        Return Nothing
    End Function

End Class

' A fault for the caller: its message is the faultstring.
Friend Class Fault
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

End Class
