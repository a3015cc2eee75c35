' A stand-in for WMI: reads the repository of instances, the XML file named by the environment
' variable WMI_REPOSITORY, anew for every query. Its format is described in README.md.

Friend Module Repository

    ''' <summary>Every instance in the repository, and the names of the classes it knows.</summary>
    Friend Function Load(ByRef classNames As HashSet(Of String)) As List(Of ManagementObject)
        Dim FileName = Environment.GetEnvironmentVariable("WMI_REPOSITORY")
        If String.IsNullOrEmpty(FileName) Then Throw New ManagementException("No WMI repository: the environment variable WMI_REPOSITORY is not set")
        Dim Root = XDocument.Load(FileName).Root
        Dim Server = If(Root.@server, Environment.MachineName)
        classNames = New HashSet(Of String)(Root.Elements().Select(Function(e) e.Name.LocalName), StringComparer.OrdinalIgnoreCase)
        ' An element with no properties only declares its class (a class with no instances).
        Return Root.Elements().Where(Function(e) e.HasElements).Select(Function(e) ToObject(e, Server)).ToList()
    End Function

    Private Function ToObject(element As XElement, server As String) As ManagementObject
        Dim Instance As New ManagementObject With {.ClassName = element.Name.LocalName, .Server = server, .Owner = element.@owner,
            .Keys = If(element.@key, "").Split({","c}, StringSplitOptions.RemoveEmptyEntries)}
        For Each Prop In element.Elements()
            ' The one attribute names the type and holds the value; no attribute means null.
            Dim Typed = Prop.Attributes().FirstOrDefault()
            If Typed Is Nothing Then
                Instance.Properties.Add(New PropertyData(Prop.Name.LocalName, Nothing, Nothing))
            Else
                Instance.Properties.Add(New PropertyData(Prop.Name.LocalName, Typed.Name.LocalName, ToValue(Typed.Name.LocalName, Typed.Value)))
            End If
        Next
        ' WMI hands out the properties in name order.
        Instance.Properties.Sort(Function(a, b) String.Compare(a.Name, b.Name, StringComparison.OrdinalIgnoreCase))
        Return Instance
    End Function

    Private Function ToValue(type As String, text As String) As Object
        If type.EndsWith("-array") Then
            Dim ItemType = type.Substring(0, type.Length - 6)
            Dim Items = If(text = "", New String() {}, text.Split("|"c))
            Dim Values = Array.CreateInstance(ClrType(ItemType), Items.Length)
            For i = 0 To Items.Length - 1
                Values.SetValue(ToValue(ItemType, Items(i)), i)
            Next
            Return Values
        End If
        If type = "datetime" AndAlso text.StartsWith("now") Then Return ManagementDateTimeConverter.ToDmtfDateTime(RelativeTime(text))
        Return Convert.ChangeType(text, ClrType(type), CultureInfo.InvariantCulture)
    End Function

    ''' <summary>"now", or "now" plus or minus a number of days, hours or minutes: now-2d, now+3h, now-30m.</summary>
    Private Function RelativeTime(text As String) As DateTime
        Dim Parts = Regex.Match(text, "^now(?:([+-][0-9.]+)([dhm]))?$")
        If Not Parts.Success Then Throw New ManagementException("Bad datetime in the WMI repository: " & text)
        If Not Parts.Groups(1).Success Then Return DateTime.Now
        Dim Minutes = Double.Parse(Parts.Groups(1).Value, CultureInfo.InvariantCulture) * If(Parts.Groups(2).Value = "d", 1440, If(Parts.Groups(2).Value = "h", 60, 1))
        Return DateTime.Now.AddMinutes(Minutes)
    End Function

    ''' <summary>The .NET type WMI hands out for each CIM type (datetimes and refs stay text).</summary>
    Private Function ClrType(type As String) As Type
        Select Case type
            Case "string", "datetime", "ref" : Return GetType(String)
            Case "boolean" : Return GetType(Boolean)
            Case "uint8" : Return GetType(Byte)
            Case "sint8" : Return GetType(SByte)
            Case "uint16" : Return GetType(UShort)
            Case "sint16" : Return GetType(Short)
            Case "uint32" : Return GetType(UInteger)
            Case "sint32" : Return GetType(Integer)
            Case "uint64" : Return GetType(ULong)
            Case "sint64" : Return GetType(Long)
            Case "real32" : Return GetType(Single)
            Case "real64" : Return GetType(Double)
        End Select
        Throw New ManagementException("Unknown type in the WMI repository: " & type)
    End Function
End Module
