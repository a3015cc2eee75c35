' A stand-in for WMI: runs WQL against the repository. SELECT * FROM class [WHERE condition] with
' =, <>, !=, <, >, <=, >=, [NOT] LIKE (% and _), NOT, AND, OR and parentheses over properties,
' quoted strings, numbers, true, false and null; and ASSOCIATORS OF {path} [WHERE AssocClass = X].

Friend Module Wql

    Friend Function Run(query As String) As List(Of ManagementBaseObject)
        Dim Classes As HashSet(Of String) = Nothing
        Dim All = Repository.Load(Classes)
        ' Only an AssocClass filter is understood here; any other ASSOCIATORS OF clause, such as
        ' ResultClass or Role, fails this match and then fails as "Invalid query", unlike WMI,
        ' which filters by those clauses.
        Dim Associators = Regex.Match(query, "^\s*associators\s+of\s*\{(.*)\}\s*(?:where\s+assocclass\s*=\s*(\w+)\s*)?$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If Associators.Success Then Return AssociatorsOf(All, Classes, ParsePath(Associators.Groups(1).Value), If(Associators.Groups(2).Success, Associators.Groups(2).Value, Nothing))

        Dim Tokens As New Parser(query)
        ' A query that names properties, such as SELECT Name FROM Win32_Process, throws "Invalid
        ' query" in this stub, unlike WMI, which accepts it and returns objects limited to those
        ' properties.
        Tokens.Expect("select") : Tokens.Expect("*") : Tokens.Expect("from")
        Dim ClassName = Tokens.Take()
        Dim Condition As Func(Of ManagementBaseObject, Boolean) = Function(o) True
        If Tokens.Accept("where") Then Condition = Tokens.OrExpression()
        Tokens.ExpectEnd()
        If Not Classes.Contains(ClassName) Then Throw New ManagementException("Invalid class ")
        Return New List(Of ManagementBaseObject)(All.Where(Function(o) o.ClassName.Equals(ClassName, StringComparison.OrdinalIgnoreCase) AndAlso Condition(o)))
    End Function

    ''' <summary>
    ''' The objects that association instances (of assocClass, or of any class) link to source:
    ''' their ref properties other than the one naming source.
    ''' </summary>
    Private Function AssociatorsOf(all As List(Of ManagementObject), classes As HashSet(Of String), source As ObjectPath, assocClass As String) As List(Of ManagementBaseObject)
        If assocClass IsNot Nothing AndAlso Not classes.Contains(assocClass) Then Throw New ManagementException("Invalid class ")
        Dim Result As New List(Of ManagementBaseObject)
        For Each Association In all.Where(Function(o) assocClass Is Nothing OrElse o.ClassName.Equals(assocClass, StringComparison.OrdinalIgnoreCase))
            Dim Ends = Association.Properties.Where(Function(p) p.CimType = "ref").Select(Function(p) ParsePath(CStr(p.Value))).ToList()
            If Not Ends.Any(Function(e) e.SameAs(source)) Then Continue For
            For Each OtherEnd In Ends.Where(Function(e) Not e.SameAs(source))
                Result.AddRange(all.Where(Function(o) OtherEnd.Names(o)))
            Next
        Next
        Return Result.Distinct().ToList()
    End Function

    Private Class ObjectPath
        Public ClassName As String
        Public ReadOnly Keys As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Function SameAs(other As ObjectPath) As Boolean
            Return ClassName.Equals(other.ClassName, StringComparison.OrdinalIgnoreCase) AndAlso Keys.Count = other.Keys.Count AndAlso
                Keys.All(Function(k) other.Keys.ContainsKey(k.Key) AndAlso String.Equals(other.Keys(k.Key), k.Value, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>True for an instance of the class whose key properties hold the path's values.</summary>
        Public Function Names(instance As ManagementBaseObject) As Boolean
            Return instance.ClassName.Equals(ClassName, StringComparison.OrdinalIgnoreCase) AndAlso Keys.All(Function(k) instance.FindProperty(k.Key) IsNot Nothing AndAlso
                String.Equals(Convert.ToString(instance.FindProperty(k.Key).Value, CultureInfo.InvariantCulture), k.Value, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    ''' <summary>A path such as Win32_DiskDrive.DeviceID="\\\\.\\PHYSICALDRIVE0", with or without \\server\namespace: before it.</summary>
    Private Function ParsePath(text As String) As ObjectPath
        If text.StartsWith("\\") Then text = text.Substring(text.IndexOf(":"c) + 1)
        Dim Parts = Regex.Match(text, "^\s*(\w+)(?:=@|\.(.*))?\s*$", RegexOptions.Singleline)
        If Not Parts.Success Then Throw New ManagementException("Invalid object path ")
        Dim Path As New ObjectPath With {.ClassName = Parts.Groups(1).Value}
        For Each Key As Match In Regex.Matches(Parts.Groups(2).Value, "(\w+)\s*=\s*(?:""((?:\\.|[^""\\])*)""|([^,]*))")
            Path.Keys(Key.Groups(1).Value) = If(Key.Groups(2).Success, Unescape(Key.Groups(2).Value), Key.Groups(3).Value.Trim())
        Next
        Return Path
    End Function

    ''' <summary>WQL strings escape \ and quotes with a backslash.</summary>
    Private Function Unescape(text As String) As String
        Return Regex.Replace(text, "\\(.)", "$1", RegexOptions.Singleline)
    End Function

    Private Function Invalid() As ManagementException
        Return New ManagementException("Invalid query ")
    End Function

    ''' <summary>The tokens of a SELECT query, and its WHERE condition built into a test of an object.</summary>
    Private Class Parser
        Private ReadOnly Tokens As New List(Of String)
        Private Position As Integer

        Public Sub New(query As String)
            Dim Found = Regex.Match(query, "\G\s*('(?:\\.|[^'\\])*'|""(?:\\.|[^""\\])*""|-?[0-9]+(?:\.[0-9]+)?|<>|!=|<=|>=|[=<>()*,]|\w+)")
            Dim Used = 0
            While Found.Success
                Tokens.Add(Found.Groups(1).Value)
                Used = Found.Index + Found.Length
                Found = Found.NextMatch()
            End While
            If query.Substring(Used).Trim() <> "" Then Throw Invalid()
        End Sub

        Public Function Take() As String
            If Position >= Tokens.Count Then Throw Invalid()
            Position += 1
            Return Tokens(Position - 1)
        End Function

        Public Function Accept(word As String) As Boolean
            If Position >= Tokens.Count OrElse Not Tokens(Position).Equals(word, StringComparison.OrdinalIgnoreCase) Then Return False
            Position += 1
            Return True
        End Function

        Public Sub Expect(word As String)
            If Not Accept(word) Then Throw Invalid()
        End Sub

        Public Sub ExpectEnd()
            If Position < Tokens.Count Then Throw Invalid()
        End Sub

        Public Function OrExpression() As Func(Of ManagementBaseObject, Boolean)
            Dim Result = AndExpression()
            While Accept("or")
                Dim Left = Result, Right = AndExpression()
                Result = Function(o) Left(o) OrElse Right(o)
            End While
            Return Result
        End Function

        Private Function AndExpression() As Func(Of ManagementBaseObject, Boolean)
            Dim Result = NotExpression()
            While Accept("and")
                Dim Left = Result, Right = NotExpression()
                Result = Function(o) Left(o) AndAlso Right(o)
            End While
            Return Result
        End Function

        Private Function NotExpression() As Func(Of ManagementBaseObject, Boolean)
            If Accept("not") Then
                Dim Inner = NotExpression()
                Return Function(o) Not Inner(o)
            End If
            If Accept("(") Then
                Dim Inner = OrExpression()
                Expect(")")
                Return Inner
            End If
            Dim Left = Take(), Negated = Accept("not"), Op = Take().ToLowerInvariant(), Right = Take()
            ' IS NULL and IS NOT NULL are not operators here, so such a condition throws "Invalid
            ' query" in this stub, unlike WQL, which supports them; a comparison with null never
            ' matches, because Compare returns False whenever either side is null.
            If Not {"=", "<>", "!=", "<", ">", "<=", ">=", "like"}.Contains(Op) OrElse Not IsOperand(Left) OrElse Not IsOperand(Right) Then Throw Invalid()
            Return Function(o) Compare(Operand(Left, o), Op, Operand(Right, o)) Xor Negated
        End Function

        Private Shared Function IsOperand(token As String) As Boolean
            Return Regex.IsMatch(token, "^['""\w-]")
        End Function

        ''' <summary>A literal, or the object's property of that name (null when it has none).</summary>
        Private Shared Function Operand(token As String, instance As ManagementBaseObject) As PropertyData
            If token.StartsWith("'") OrElse token.StartsWith("""") Then Return New PropertyData("", "string", Unescape(token.Substring(1, token.Length - 2)))
            If token(0) = "-"c OrElse Char.IsDigit(token(0)) Then Return New PropertyData("", "number", Decimal.Parse(token, CultureInfo.InvariantCulture))
            If token.Equals("true", StringComparison.OrdinalIgnoreCase) OrElse token.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return New PropertyData("", "boolean", Boolean.Parse(token))
            If token.Equals("null", StringComparison.OrdinalIgnoreCase) Then Return New PropertyData("", Nothing, Nothing)
            Return If(instance.FindProperty(token), New PropertyData(token, Nothing, Nothing))
        End Function

        ''' <summary>
        ''' Text compares without regard to case; a datetime property compares as a date with a DMTF
        ''' string or, as WMI reads other date text, one with the month before the day, whatever the
        ''' program's culture. Nulls and arrays match nothing.
        ''' </summary>
        Private Shared Function Compare(left As PropertyData, op As String, right As PropertyData) As Boolean
            Dim L = left.Value, R = right.Value
            If L Is Nothing OrElse R Is Nothing OrElse TypeOf L Is Array OrElse TypeOf R Is Array Then Return False
            If op = "like" Then
                ' Only % and _ are wildcards in this stub; brackets and ^ are escaped and
                ' therefore matched literally, whereas WQL's LIKE reads [abc] and [^abc] as
                ' character sets.
                Dim Pattern = String.Concat(Convert.ToString(R, CultureInfo.InvariantCulture).Select(Function(c) If(c = "%"c, ".*", If(c = "_"c, ".", Regex.Escape(c.ToString())))))
                Return Regex.IsMatch(Convert.ToString(L, CultureInfo.InvariantCulture), "^" & Pattern & "$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            End If
            Dim Order As Integer
            If left.CimType = "datetime" OrElse right.CimType = "datetime" Then
                Order = ToDate(L).CompareTo(ToDate(R))
            ElseIf TypeOf L Is Boolean OrElse TypeOf R Is Boolean Then
                Order = Convert.ToBoolean(L, CultureInfo.InvariantCulture).CompareTo(Convert.ToBoolean(R, CultureInfo.InvariantCulture))
            ElseIf Not TypeOf L Is String AndAlso Not TypeOf R Is String Then
                Order = Convert.ToDecimal(L, CultureInfo.InvariantCulture).CompareTo(Convert.ToDecimal(R, CultureInfo.InvariantCulture))
            Else
                Order = String.Compare(Convert.ToString(L, CultureInfo.InvariantCulture), Convert.ToString(R, CultureInfo.InvariantCulture), StringComparison.OrdinalIgnoreCase)
            End If
            Select Case op
                Case "=" : Return Order = 0
                Case "<>", "!=" : Return Order <> 0
                Case "<" : Return Order < 0
                Case ">" : Return Order > 0
                Case "<=" : Return Order <= 0
                Case Else : Return Order >= 0
            End Select
        End Function

        Private Shared Function ToDate(value As Object) As DateTime
            Dim Text = Convert.ToString(value, CultureInfo.InvariantCulture)
            If Regex.IsMatch(Text, "^[0-9]{14}\.[0-9]{6}[+-][0-9]{3}$") Then Return ManagementDateTimeConverter.ToDateTime(Text)
            Return DateTime.Parse(Text, CultureInfo.InvariantCulture)
        End Function
    End Class
End Module
