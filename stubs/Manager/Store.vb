' A stand-in for the management server's SOAP web service, not part of the program: it keeps
' what callers send, by kind (the operation's noun), and answers from it, with no domain rules.

Friend Class Store

    Private Shared ReadOnly Verbs As String() = {"Create", "Get", "Set", "Delete", "Open", "Close", "Find", "Search", "Link", "Unlink"}

    ' Kind -> id -> the object's values by property name.
    Private ReadOnly Objects As New Dictionary(Of String, Dictionary(Of String, Dictionary(Of String, Object)))(StringComparer.OrdinalIgnoreCase)
    ' List handle -> what is still to be fetched.
    Private ReadOnly Lists As New Dictionary(Of Long, Queue(Of Entry))
    ' Container kind and id -> its members.
    Private ReadOnly Members As New Dictionary(Of String, List(Of Entry))(StringComparer.OrdinalIgnoreCase)
    Private LastNumber As Long

    Private Class Entry
        Public Kind As String
        Public Id As String
    End Class

    Public Sub Answer(ByVal op As Operation, ByVal sent As Dictionary(Of String, Object), ByVal reply As Dictionary(Of String, Object))
        Dim verb = Verbs.FirstOrDefault(Function(v) op.Name.StartsWith(v, StringComparison.OrdinalIgnoreCase))
        If verb Is Nothing Then Return
        Dim byName = op.Name.Contains("ByName")
        Dim noun = op.Name.Substring(verb.Length).Replace("ByName", "").TrimEnd("0123456789".ToCharArray())
        Dim result = op.ReplyType(op.ResultName)
        Select Case verb
            Case "Create"
                Dim idName = If(result Is GetType(String) OrElse result Is GetType(Long) OrElse result Is GetType(Integer), op.ResultName,
                                op.ReplyMembers.Select(Function(m) m.MemberName).FirstOrDefault(Function(n) n.EndsWith("Id", StringComparison.OrdinalIgnoreCase)))
                ' The members that the first array names (computerNames, computerUUIDS) are linked to it.
                Dim listed = FirstArray(op, byName)
                Dim memberKind = If(listed Is Nothing, Nothing, Text.RegularExpressions.Regex.Replace(listed.MemberName, "(Name|Id|UUID)?s$", "", Text.RegularExpressions.RegexOptions.IgnoreCase))
                If memberKind IsNot Nothing Then memberKind = Char.ToUpper(memberKind(0)) & memberKind.Substring(1)
                Dim memberIds = If(memberKind Is Nothing, Nothing, TargetIds(memberKind, op, sent, byName))
                Dim id As String
                If idName Is Nothing OrElse op.ReplyType(idName) Is GetType(String) Then
                    id = Guid.NewGuid().ToString()
                Else
                    LastNumber += 1
                    id = CStr(LastNumber)
                End If
                OfKind(noun)(id) = Values(op, sent, False)
                ' Kept also under the element it comes back as where that names an id (assetJobUid).
                Dim element = If(idName = op.ResultName, op.Method.ReturnParameter.GetCustomAttribute(Of XmlElementAttribute)()?.ElementName, idName)
                If element IsNot Nothing AndAlso Text.RegularExpressions.Regex.IsMatch(element, "(Id|UUID|Uid)$", Text.RegularExpressions.RegexOptions.IgnoreCase) Then OfKind(noun)(id)(element) = id
                If memberIds IsNot Nothing Then Link(noun, id, memberKind, memberIds, True)
                If idName IsNot Nothing Then op.Put(reply, idName, id)
            Case "Get"
                If sent.ContainsKey("listHandle") AndAlso result IsNot Nothing AndAlso result.IsArray Then
                    Dim list = ListFor(sent("listHandle"))
                    Dim items = Enumerable.Range(0, CInt(Math.Max(0, Math.Min(CLng(sent(op.RequestMembers.Last().MemberName)), list.Count)))).Select(Function(i) list.Dequeue())
                    reply(op.ResultName) = Build(result, items)
                ElseIf result IsNot Nothing AndAlso result.IsArray AndAlso (byName OrElse IsPairs(result.GetElementType())) Then
                    Search(noun, op, Sought(noun, op, sent), reply)
                ElseIf Operation.IsBag(result) OrElse (result Is Nothing AndAlso op.ReplyMembers.Any()) Then
                    ' The object comes back as the returned properties object, or through the
                    ' ByRef outputs: a properties object among them, and those named like a
                    ' kept value.
                    Dim id = Target(noun, op, sent, byName)
                    If id IsNot Nothing Then
                        Dim kept = Find(noun, id)
                        For Each m In op.ReplyMembers
                            If Operation.IsBag(m.MemberType) Then
                                reply(m.MemberName) = Build(m.MemberType, noun, id, kept)
                            ElseIf kept.ContainsKey(m.MemberName) Then
                                op.Put(reply, m.MemberName, kept(m.MemberName))
                            End If
                        Next
                    End If
                End If
            Case "Set"
                Dim id = Target(noun, op, sent, byName)
                If id IsNot Nothing Then
                    Dim kept = Find(noun, id)
                    For Each pair In Values(op, sent, True)
                        kept(pair.Key) = pair.Value
                    Next
                End If
            Case "Delete"
                Dim kind = Singular(noun)
                Dim ids = TargetIds(kind, op, sent, byName)
                If ids Is Nothing Then
                    Dim id = Target(kind, op, sent, byName)
                    If id IsNot Nothing Then ids = {id}
                End If
                If ids IsNot Nothing Then
                    If ids.Any(Function(i) i Is Nothing OrElse Not OfKind(Holder(kind, i)).ContainsKey(i)) Then Throw New Fault("unknown id")
                    For Each i In ids
                        OfKind(Holder(kind, i)).Remove(i)
                    Next
                End If
            Case "Open"
                If op.ReplyType("OpenListHandle") IsNot Nothing AndAlso noun.Contains("List") Then
                    Dim items = Listed(noun.Substring(0, noun.LastIndexOf("List")), op, sent)
                    LastNumber += 1
                    Lists(LastNumber) = New Queue(Of Entry)(items)
                    op.Put(reply, "OpenListHandle", LastNumber)
                    Counts(op, reply, items.Count)
                End If
            Case "Close"
                If sent.ContainsKey("listHandle") Then
                    ListFor(sent("listHandle"))
                    Lists.Remove(CLng(sent("listHandle")))
                End If
            Case "Find"
                Search(noun, op, Sought(noun, op, sent), reply)
            Case "Search"
                ' Search<Kind>Property: the sent enum names the property (COMPUTERHOSTNAME: a
                ' kept computerHostName), the sent string its value.
                Dim kind = Text.RegularExpressions.Regex.Replace(noun, "Property$", "")
                Dim named = op.RequestMembers.Skip(1).FirstOrDefault(Function(m) m.MemberType.IsEnum)
                Dim value = op.RequestMembers.Skip(1).FirstOrDefault(Function(m) m.MemberType Is GetType(String))
                If named IsNot Nothing AndAlso value IsNot Nothing Then Search(kind, op, Carried(sent(named.MemberName).ToString(), sent(value.MemberName)), reply)
            Case "Link", "Unlink"
                Dim parts = Text.RegularExpressions.Regex.Match(noun, "^(\w+?)(To|From)([A-Z]\w*)$")
                If parts.Success Then
                    Dim memberKind = Singular(parts.Groups(1).Value)
                    Dim container = parts.Groups(3).Value
                    Dim containerId = Target(container, op, sent, byName)
                    Dim ids = TargetIds(memberKind, op, sent, byName)
                    If containerId IsNot Nothing AndAlso ids IsNot Nothing Then Link(container, containerId, memberKind, ids, verb = "Link")
                End If
        End Select
    End Sub

    ' What a Find<Kind> or a Get<Kind> with a list for reply looks for: the parameter
    ' <kind>Name, else the first ...Name or ...Label, else the first string; Nothing where none.
    Private Shared Function Sought(ByVal kind As String, ByVal op As Operation, ByVal sent As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim nameMember = op.RequestMembers.Skip(1).Where(Function(m) m.MemberType Is GetType(String)).
            OrderBy(Function(m) If(String.Equals(m.MemberName, kind & "Name", StringComparison.OrdinalIgnoreCase), 0, If(IsName(m.MemberName), 1, 2))).FirstOrDefault()
        Return If(nameMember Is Nothing, Nothing, Carried(nameMember.MemberName, sent(nameMember.MemberName)))
    End Function

    ' The objects, or the id, that hold the values sought.
    Private Sub Search(ByVal kind As String, ByVal op As Operation, ByVal sought As Dictionary(Of String, Object), ByVal reply As Dictionary(Of String, Object))
        Dim result = op.ReplyType(op.ResultName)
        If sought Is Nothing Then Return
        Dim found = Named(kind, sought).Select(Function(id) New Entry With {.Kind = kind, .Id = id}).ToList()
        If result Is GetType(String) Then
            reply(op.ResultName) = found.Select(Function(e) e.Id).FirstOrDefault()
        ElseIf result IsNot Nothing AndAlso result.IsArray Then
            reply(op.ResultName) = Build(result, found)
        End If
        Counts(op, reply, found.Count)
    End Sub

    Private Function OfKind(ByVal name As String) As Dictionary(Of String, Dictionary(Of String, Object))
        If Not Objects.ContainsKey(name) Then Objects(name) = New Dictionary(Of String, Dictionary(Of String, Object))
        Return Objects(name)
    End Function

    Private Function Find(ByVal kind As String, ByVal id As String) As Dictionary(Of String, Object)
        Dim kept As Dictionary(Of String, Object) = Nothing
        If Not OfKind(Holder(kind, id)).TryGetValue(id, kept) Then Throw New Fault("unknown id")
        Return kept
    End Function

    ' The kind that holds id: kind itself where it does, else the one that does (ids are
    ' unique across the store; operations name a kind by different nouns), else kind.
    Private Function Holder(ByVal kind As String, ByVal id As String) As String
        If id Is Nothing OrElse OfKind(kind).ContainsKey(id) Then Return kind
        Return If(Objects.Keys.FirstOrDefault(Function(k) Objects(k).ContainsKey(id)), kind)
    End Function

    Private Function ListFor(ByVal handle As Object) As Queue(Of Entry)
        Dim list As Queue(Of Entry) = Nothing
        If Not Lists.TryGetValue(CLng(handle), list) Then Throw New Fault("unknown list handle")
        Return list
    End Function

    ' The values that name an object, by the names they were sent under: a sent string, or
    ' the strings that a sent object carries (unitGroupName, softwarePackageVersion).
    Private Shared Function Carried(ByVal sentAs As String, ByVal value As Object) As Dictionary(Of String, Object)
        If value Is Nothing OrElse Not Operation.IsBag(value.GetType()) Then Return New Dictionary(Of String, Object) From {{sentAs, value}}
        Return value.GetType().GetProperties().Where(Function(p) p.PropertyType Is GetType(String) AndAlso Not String.IsNullOrEmpty(CStr(p.GetValue(value)))).
            ToDictionary(Function(p) p.Name, Function(p) p.GetValue(value))
    End Function

    Private Shared Function IsName(ByVal name As String) As Boolean
        Return name.EndsWith("Name", StringComparison.OrdinalIgnoreCase) OrElse name.EndsWith("Label", StringComparison.OrdinalIgnoreCase)
    End Function

    ' Whether an object holds every value sought, each under the name it was sent under or
    ' under one that ends in what follows the kind in that name (osimTargetMACAddress:
    ' computerPrimaryMACAddress; COMPUTERHOSTNAME: computerHostName); where that is Name or
    ' Label, any ...Name or ...Label names the object (unitGroupName: groupLabel).
    Private Shared Function Holds(ByVal kind As String, ByVal kept As Dictionary(Of String, Object), ByVal sought As Dictionary(Of String, Object)) As Boolean
        Return sought.Count > 0 AndAlso sought.All(Function(s) kept.Any(Function(k) Equals(k.Value, s.Value) AndAlso Keeps(kind, k.Key, s.Key)))
    End Function

    Private Shared Function Keeps(ByVal kind As String, ByVal keptAs As String, ByVal sentAs As String) As Boolean
        Dim word = If(sentAs.Length > kind.Length AndAlso sentAs.StartsWith(kind, StringComparison.OrdinalIgnoreCase), sentAs.Substring(kind.Length), sentAs)
        If {"Name", "Label"}.Contains(word, StringComparer.OrdinalIgnoreCase) Then Return IsName(keptAs)
        Return keptAs.EndsWith(word, StringComparison.OrdinalIgnoreCase)
    End Function

    ' The ids of the kind's objects that hold the values sought; where the kind holds none,
    ' those of any kind.
    Private Function Named(ByVal kind As String, ByVal sought As Dictionary(Of String, Object)) As List(Of String)
        Dim found = OfKind(kind).Where(Function(p) Holds(kind, p.Value, sought)).Select(Function(p) p.Key).ToList()
        If found.Count = 0 Then found = Objects.Values.SelectMany(Function(o) o.Where(Function(p) Holds(kind, p.Value, sought)).Select(Function(p) p.Key)).ToList()
        Return found
    End Function

    Private Function IdOfName(ByVal kind As String, ByVal sought As Dictionary(Of String, Object)) As String
        Dim id = Named(kind, sought).FirstOrDefault()
        If id Is Nothing Then Throw New Fault("unknown id")
        Return id
    End Function

    ' The id a call names: a sent value called <kind>Id (or <kind>UUID), else its first string after the
    ' session (for a ...ByName operation, a name, or an object that carries names); Nothing where it names none.
    Private Function Target(ByVal kind As String, ByVal op As Operation, ByVal sent As Dictionary(Of String, Object), ByVal byName As Boolean) As String
        Dim id As Object = Nothing
        Dim kept = Values(op, sent, False)
        If Not byName AndAlso (kept.TryGetValue(kind & "Id", id) OrElse kept.TryGetValue(kind & "UUID", id)) AndAlso TypeOf id Is String Then Return CStr(id)
        Dim first = op.RequestMembers.Skip(1).FirstOrDefault(Function(m) m.MemberType Is GetType(String) OrElse (byName AndAlso Operation.IsBag(m.MemberType)))
        If first Is Nothing Then Return Nothing
        Return If(byName, IdOfName(kind, Carried(first.MemberName, sent(first.MemberName))), If(CStr(sent(first.MemberName)), ""))
    End Function

    ' The ids a call names in its first array (names, or objects that carry names, for a
    ' ...ByName operation).
    Private Function TargetIds(ByVal kind As String, ByVal op As Operation, ByVal sent As Dictionary(Of String, Object), ByVal byName As Boolean) As String()
        Dim first = FirstArray(op, byName)
        If first Is Nothing Then Return Nothing
        Dim items = If(CType(sent(first.MemberName), Array), New String() {}).Cast(Of Object)()
        Return If(byName, items.Select(Function(n) IdOfName(kind, Carried(Singular(first.MemberName), n))).ToArray(), items.Cast(Of String)().ToArray())
    End Function

    ' The first array of strings a call sends, or for a ...ByName operation of objects.
    Private Shared Function FirstArray(ByVal op As Operation, ByVal byName As Boolean) As XmlReflectionMember
        Return op.RequestMembers.Skip(1).FirstOrDefault(Function(m) m.MemberType Is GetType(String()) OrElse (byName AndAlso m.MemberType.IsArray AndAlso Operation.IsBag(m.MemberType.GetElementType())))
    End Function

    Private Sub Link(ByVal container As String, ByVal containerId As String, ByVal memberKind As String, ByVal ids As String(), ByVal keep As Boolean)
        Dim key = container & "|" & containerId
        If Not Members.ContainsKey(key) Then Members(key) = New List(Of Entry)
        Members(key).RemoveAll(Function(e) e.Kind = memberKind AndAlso ids.Contains(e.Id))
        If keep Then Members(key).AddRange(ids.Select(Function(i) New Entry With {.Kind = memberKind, .Id = i}))
    End Sub

    ' The entries an Open...List call lists: the members of the container its first string
    ' names where the noun starts with that container's kind (UnitGroup + ComputerMembers), or
    ' the containers that hold it (Unit + UnitGroup), else every object of the kind.
    Private Function Listed(ByVal kind As String, ByVal op As Operation, ByVal sent As Dictionary(Of String, Object)) As List(Of Entry)
        Dim first = op.RequestMembers.Skip(1).FirstOrDefault(Function(m) m.MemberType Is GetType(String))
        If first IsNot Nothing Then
            Dim container = Text.RegularExpressions.Regex.Replace(first.MemberName, "(Id|UUID|Uuid)$", "")
            If container <> first.MemberName AndAlso kind.Length > container.Length AndAlso kind.StartsWith(container, StringComparison.OrdinalIgnoreCase) Then
                Dim memberKind = kind.Substring(container.Length).Replace("Members", "")
                Dim id = CStr(sent(first.MemberName))
                Dim linked As List(Of Entry) = Nothing
                If Not Members.TryGetValue(container & "|" & id, linked) Then
                    ' Not a container: the containers of the member kind that hold it.
                    Return Members.Where(Function(p) p.Key.StartsWith(memberKind & "|", StringComparison.OrdinalIgnoreCase) AndAlso p.Value.Any(Function(e) e.Id = id)).
                        Select(Function(p) New Entry With {.Kind = memberKind, .Id = p.Key.Substring(memberKind.Length + 1)}).ToList()
                End If
                ' A member kind that nothing is made or linked as (a unit) takes every member.
                Dim known = Objects.ContainsKey(memberKind) OrElse Members.Values.Any(Function(l) l.Any(Function(e) String.Equals(e.Kind, memberKind, StringComparison.OrdinalIgnoreCase)))
                Return linked.Where(Function(e) Not known OrElse String.Equals(e.Kind, memberKind, StringComparison.OrdinalIgnoreCase)).ToList()
            End If
        End If
        Return OfKind(kind).Keys.Select(Function(id) New Entry With {.Kind = kind, .Id = id}).ToList()
    End Function

    ' Sets the counts of a reply (the totals of a list or a search).
    Private Shared Sub Counts(ByVal op As Operation, ByVal reply As Dictionary(Of String, Object), ByVal count As Integer)
        For Each m In op.ReplyMembers
            Dim type = If(Nullable.GetUnderlyingType(m.MemberType), m.MemberType)
            If m.MemberName <> op.ResultName AndAlso Not String.Equals(m.MemberName, "OpenListHandle", StringComparison.OrdinalIgnoreCase) AndAlso (type Is GetType(Long) OrElse type Is GetType(Integer)) Then op.Put(reply, m.MemberName, count)
        Next
    End Sub

    ' The values a call sends, by name: each sent value but the session's, the properties of
    ' a sent object in its place; with onlySupplied, only those whose ...Supplied (or
    ' b...Supplied) flag is True.
    Private Shared Function Values(ByVal op As Operation, ByVal sent As Dictionary(Of String, Object), ByVal onlySupplied As Boolean) As Dictionary(Of String, Object)
        Dim kept As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each m In op.RequestMembers.Skip(1)
            Dim value = sent(m.MemberName)
            If value IsNot Nothing AndAlso Operation.IsBag(value.GetType()) Then
                For Each p In value.GetType().GetProperties()
                    Dim flag = If(value.GetType().GetProperty(p.Name & "Supplied"), value.GetType().GetProperty("b" & Char.ToUpper(p.Name(0)) & p.Name.Substring(1) & "Supplied"))
                    If Not onlySupplied OrElse flag Is Nothing OrElse CBool(flag.GetValue(value)) Then kept(p.Name) = p.GetValue(value)
                Next
            Else
                kept(m.MemberName) = value
            End If
        Next
        Return kept
    End Function

    Private Function Build(ByVal arrayType As Type, ByVal entries As IEnumerable(Of Entry)) As Array
        Dim items = entries.Select(Function(e)
                                       Dim kept As Dictionary(Of String, Object) = Nothing
                                       OfKind(Holder(e.Kind, e.Id)).TryGetValue(e.Id, kept)
                                       Return Tuple.Create(e.Kind, e.Id, If(kept, New Dictionary(Of String, Object)))
                                   End Function).ToList()
        If IsPairs(arrayType.GetElementType()) Then
            ' The first object's kept values, a propertyName/propertyValue pair each.
            items = items.Take(1).SelectMany(Function(t) t.Item3.Where(Function(p) p.Value IsNot Nothing)).
                Select(Function(p) Tuple.Create("", CStr(Nothing), New Dictionary(Of String, Object) From {{"propertyName", p.Key}, {"propertyValue", p.Value}})).ToList()
        End If
        Dim built = Array.CreateInstance(arrayType.GetElementType(), items.Count)
        For i = 0 To items.Count - 1
            built.SetValue(Build(arrayType.GetElementType(), items(i).Item1, items(i).Item2, items(i).Item3), i)
        Next
        Return built
    End Function

    ' A class of name/value pairs (OSIMProperties).
    Private Shared Function IsPairs(ByVal type As Type) As Boolean
        Return type.GetProperty("propertyName") IsNot Nothing AndAlso type.GetProperty("propertyValue") IsNot Nothing
    End Function

    ' An object of the reply's type with each property that has a kept value of the same name,
    ' and its <kind>Id (or <kind>UUID) property, also where the words that end the kind name it
    ' (groupUUID for UnitGroup).
    Private Shared Function Build(ByVal type As Type, ByVal kind As String, ByVal id As String, ByVal kept As Dictionary(Of String, Object)) As Object
        If Not Operation.IsBag(type) Then Return Operation.Fit(id, type)
        Dim built = Activator.CreateInstance(type)
        For Each p In type.GetProperties().Where(Function(x) x.CanWrite)
            Dim value As Object = Nothing
            Dim stem = Text.RegularExpressions.Regex.Replace(p.Name, "(Id|UUID)$", "", Text.RegularExpressions.RegexOptions.IgnoreCase)
            If stem <> p.Name AndAlso stem.Length > 0 AndAlso kind.EndsWith(stem, StringComparison.OrdinalIgnoreCase) AndAlso Char.IsUpper(kind(kind.Length - stem.Length)) Then value = id Else kept.TryGetValue(p.Name, value)
            value = Operation.Fit(value, p.PropertyType)
            If value IsNot Nothing Then
                p.SetValue(built, value)
                Dim flag = type.GetProperty(p.Name & "Specified")
                If flag IsNot Nothing AndAlso flag.CanWrite Then flag.SetValue(built, True)
            End If
        Next
        Return built
    End Function

    Private Shared Function Singular(ByVal noun As String) As String
        If noun.EndsWith("ies") Then Return noun.Substring(0, noun.Length - 3) & "y"
        Return If(noun.EndsWith("s"), noun.Substring(0, noun.Length - 1), noun)
    End Function

End Class
