' A stand-in for the management server's SOAP web service, not part of the program: it keeps
' what callers send, by kind (the operation's noun), and answers from it, with no domain rules.

Friend Class Store

    Private Shared ReadOnly Verbs As String() = {"Create", "Get", "Set", "Delete", "Open", "Close", "Find", "Link", "Unlink"}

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
                Dim id As String
                If idName Is Nothing OrElse op.ReplyType(idName) Is GetType(String) Then
                    id = Guid.NewGuid().ToString()
                Else
                    LastNumber += 1
                    id = CStr(LastNumber)
                End If
                OfKind(noun)(id) = Values(op, sent, False)
                If idName IsNot Nothing Then op.Put(reply, idName, id)
            Case "Get"
                If sent.ContainsKey("listHandle") AndAlso result IsNot Nothing AndAlso result.IsArray Then
                    Dim list = ListFor(sent("listHandle"))
                    Dim items = Enumerable.Range(0, CInt(Math.Max(0, Math.Min(CLng(sent(op.RequestMembers.Last().MemberName)), list.Count)))).Select(Function(i) list.Dequeue())
                    reply(op.ResultName) = Build(result, items)
                ElseIf byName AndAlso result IsNot Nothing AndAlso result.IsArray Then
                    Search(noun, op, sent, reply)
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
                Search(noun, op, sent, reply)
            Case "Link", "Unlink"
                Dim parts = Text.RegularExpressions.Regex.Match(noun, "^(\w+?)(To|From)([A-Z]\w*)$")
                If parts.Success Then
                    Dim memberKind = Singular(parts.Groups(1).Value)
                    Dim container = parts.Groups(3).Value
                    Dim containerId = Target(container, op, sent, byName)
                    Dim ids = TargetIds(memberKind, op, sent, byName)
                    If containerId IsNot Nothing AndAlso ids IsNot Nothing Then
                        Dim key = container & "|" & containerId
                        If Not Members.ContainsKey(key) Then Members(key) = New List(Of Entry)
                        Members(key).RemoveAll(Function(e) e.Kind = memberKind AndAlso ids.Contains(e.Id))
                        If verb = "Link" Then Members(key).AddRange(ids.Select(Function(i) New Entry With {.Kind = memberKind, .Id = i}))
                    End If
                End If
        End Select
    End Sub

    ' Find<Kind> (and Get<Kind>ByName with a list for reply): the objects, or the id, whose
    ' name is the one sent (the parameter <kind>Name, else the first ...Name).
    Private Sub Search(ByVal kind As String, ByVal op As Operation, ByVal sent As Dictionary(Of String, Object), ByVal reply As Dictionary(Of String, Object))
        Dim result = op.ReplyType(op.ResultName)
        Dim nameMember = op.RequestMembers.Skip(1).Where(Function(m) m.MemberType Is GetType(String) AndAlso m.MemberName.EndsWith("Name", StringComparison.OrdinalIgnoreCase)).
            OrderBy(Function(m) If(String.Equals(m.MemberName, kind & "Name", StringComparison.OrdinalIgnoreCase), 0, 1)).FirstOrDefault()
        If nameMember Is Nothing Then Return
        Dim found = OfKind(kind).Keys.Where(Function(id) HasName(kind, OfKind(kind)(id), nameMember.MemberName, CStr(sent(nameMember.MemberName)))).Select(Function(id) New Entry With {.Kind = kind, .Id = id}).ToList()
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

    ' Whether an object's name (its kept "name", "<kind>Name" or the value named like the
    ' parameter that sent the name) is name.
    Private Shared Function HasName(ByVal kind As String, ByVal kept As Dictionary(Of String, Object), ByVal sentAs As String, ByVal name As String) As Boolean
        Return {"name", kind & "Name", sentAs}.Any(Function(k) kept.ContainsKey(k) AndAlso Equals(kept(k), name))
    End Function

    Private Function IdOfName(ByVal kind As String, ByVal sentAs As String, ByVal name As String) As String
        Dim id = OfKind(kind).Keys.FirstOrDefault(Function(i) HasName(kind, OfKind(kind)(i), sentAs, name))
        If id Is Nothing Then Throw New Fault("unknown id")
        Return id
    End Function

    ' The id a call names: a sent value called <kind>Id (or <kind>UUID), else its first string after the
    ' session (a name, for a ...ByName operation); Nothing where it names none.
    Private Function Target(ByVal kind As String, ByVal op As Operation, ByVal sent As Dictionary(Of String, Object), ByVal byName As Boolean) As String
        Dim id As Object = Nothing
        Dim kept = Values(op, sent, False)
        If Not byName AndAlso (kept.TryGetValue(kind & "Id", id) OrElse kept.TryGetValue(kind & "UUID", id)) AndAlso TypeOf id Is String Then Return CStr(id)
        Dim first = op.RequestMembers.Skip(1).FirstOrDefault(Function(m) m.MemberType Is GetType(String))
        If first Is Nothing Then Return Nothing
        Return If(byName, IdOfName(kind, first.MemberName, CStr(sent(first.MemberName))), If(CStr(sent(first.MemberName)), ""))
    End Function

    ' The ids a call names in its first array of strings (names, for a ...ByName operation).
    Private Function TargetIds(ByVal kind As String, ByVal op As Operation, ByVal sent As Dictionary(Of String, Object), ByVal byName As Boolean) As String()
        Dim first = op.RequestMembers.Skip(1).FirstOrDefault(Function(m) m.MemberType Is GetType(String()))
        If first Is Nothing Then Return Nothing
        Dim ids = If(CType(sent(first.MemberName), String()), New String() {})
        Return If(byName, ids.Select(Function(n) IdOfName(kind, first.MemberName, n)).ToArray(), ids)
    End Function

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
        Dim items = entries.ToList()
        Dim built = Array.CreateInstance(arrayType.GetElementType(), items.Count)
        For i = 0 To items.Count - 1
            Dim kept As Dictionary(Of String, Object) = Nothing
            OfKind(Holder(items(i).Kind, items(i).Id)).TryGetValue(items(i).Id, kept)
            built.SetValue(Build(arrayType.GetElementType(), items(i).Kind, items(i).Id, If(kept, New Dictionary(Of String, Object))), i)
        Next
        Return built
    End Function

    ' An object of the reply's type with each property that has a kept value of the same name,
    ' and its <kind>Id (or <kind>UUID) property.
    Private Shared Function Build(ByVal type As Type, ByVal kind As String, ByVal id As String, ByVal kept As Dictionary(Of String, Object)) As Object
        If Not Operation.IsBag(type) Then Return Operation.Fit(id, type)
        Dim built = Activator.CreateInstance(type)
        For Each p In type.GetProperties().Where(Function(x) x.CanWrite)
            Dim value As Object = Nothing
            If {kind & "Id", kind & "UUID"}.Contains(p.Name, StringComparer.OrdinalIgnoreCase) Then value = id Else kept.TryGetValue(p.Name, value)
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
