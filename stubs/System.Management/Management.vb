' A stand-in for WMI: the members of System.Management the program uses. Queries are answered
' from the repository named by WMI_REPOSITORY (Repository.vb), evaluated by Wql.vb.

Public Class ManagementException
    Inherits SystemException

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class

Public Class SelectQuery

    Public ReadOnly Property QueryString As String

    ''' <summary>A whole SELECT query, or a class name meaning "select * from" that class.</summary>
    Public Sub New(queryOrClassName As String)
        QueryString = If(queryOrClassName.TrimStart().StartsWith("select", StringComparison.OrdinalIgnoreCase), queryOrClassName, "select * from " & queryOrClassName)
    End Sub
End Class

Public Class ManagementObjectSearcher
    Implements IDisposable

    Private ReadOnly Query As String

    Public Sub New(queryString As String)
        Query = queryString
    End Sub

    ''' <summary>The scope is not used: the repository is the only namespace.</summary>
    Public Sub New(scope As String, queryString As String)
        Query = queryString
    End Sub

    Public Sub New(query As SelectQuery)
        Me.Query = query.QueryString
    End Sub

    Public Function [Get]() As ManagementObjectCollection
        Return New ManagementObjectCollection(Query)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class ManagementObjectCollection
    Implements IEnumerable, IDisposable

    Private ReadOnly Query As String

    Friend Sub New(query As String)
        Me.Query = query
    End Sub

    ''' <summary>Runs the query, so its errors (e.g. "Invalid class") surface here, as with WMI.</summary>
    Public Function GetEnumerator() As IEnumerator(Of ManagementBaseObject)
        Return Wql.Run(Query).GetEnumerator()
    End Function

    Private Function GetObjectEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return GetEnumerator()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class PropertyData

    Public ReadOnly Property Name As String
    Public ReadOnly Property Value As Object
    ''' <summary>The repository's type name (string, uint32, datetime, ref, ...); Nothing for null.</summary>
    Friend ReadOnly CimType As String

    Friend Sub New(name As String, cimType As String, value As Object)
        Me.Name = name
        Me.CimType = cimType
        Me.Value = value
    End Sub
End Class

Public Class PropertyDataCollection
    Inherits List(Of PropertyData)
End Class

Public Class ManagementBaseObject
    Implements IDisposable

    Friend ClassName, Server, Owner As String
    Friend Keys As String()
    Public ReadOnly Property Properties As New PropertyDataCollection

    ''' <summary>A property the object does not have throws "Not found", as WMI does.</summary>
    Default Public ReadOnly Property Item(propertyName As String) As Object
        Get
            Return GetPropertyValue(propertyName)
        End Get
    End Property

    Public Function GetPropertyValue(propertyName As String) As Object
        Dim Found = FindProperty(propertyName)
        If Found Is Nothing Then Throw New ManagementException("Not found ")
        Return Found.Value
    End Function

    Friend Function FindProperty(propertyName As String) As PropertyData
        Return Properties.Find(Function(p) String.Equals(p.Name, propertyName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class ManagementObject
    Inherits ManagementBaseObject

    ''' <summary>
    ''' Only Win32_Process's GetOwner: args(0) gets the user and args(1) the domain of the
    ''' instance's owner ("DOMAIN\user"); it returns 0, or 2 (access denied) for no owner.
    ''' </summary>
    Public Function InvokeMethod(methodName As String, args As Object()) As Object
        If Not (methodName.Equals("GetOwner", StringComparison.OrdinalIgnoreCase) AndAlso ClassName.Equals("Win32_Process", StringComparison.OrdinalIgnoreCase)) Then Throw New ManagementException("Invalid method ")
        If Owner Is Nothing Then Return 2UI
        Dim Slash = Owner.IndexOf("\"c)
        args(0) = Owner.Substring(Slash + 1)
        args(1) = If(Slash < 0, "", Owner.Substring(0, Slash))
        Return 0UI
    End Function

    ''' <summary>The object's path, e.g. \\PC\root\cimv2:Win32_NTLogEvent.Logfile="System",RecordNumber=7.</summary>
    Public Overrides Function ToString() As String
        Dim KeyText = Keys.Select(Function(k) k & "=" & PathValue(Me(k)))
        Return "\\" & Server & "\root\cimv2:" & ClassName & If(Keys.Length = 0, "=@", "." & String.Join(",", KeyText))
    End Function

    Private Shared Function PathValue(value As Object) As String
        If TypeOf value Is String Then Return """" & CStr(value).Replace("\", "\\").Replace("""", "\""") & """"
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function
End Class

Public NotInheritable Class ManagementDateTimeConverter

    Private Sub New()
    End Sub

    ''' <summary>A DMTF datetime (yyyyMMddHHmmss.ffffff+UUU, UUU the minutes from UTC) as local time.</summary>
    Public Shared Function ToDateTime(dmtfDate As String) As DateTime
        Try
            If dmtfDate.Length <> 25 Then Throw New FormatException()
            Dim Written = DateTime.ParseExact(dmtfDate.Substring(0, 21), "yyyyMMddHHmmss.ffffff", CultureInfo.InvariantCulture)
            Dim OffsetMinutes = Integer.Parse(dmtfDate.Substring(21), CultureInfo.InvariantCulture)
            Return DateTime.SpecifyKind(Written.AddMinutes(-OffsetMinutes), DateTimeKind.Utc).ToLocalTime()
        Catch ex As Exception
            Throw New ArgumentOutOfRangeException("dmtfDate")
        End Try
    End Function

    ''' <summary>A local time as a DMTF datetime, with the local offset from UTC.</summary>
    Public Shared Function ToDmtfDateTime(localTime As DateTime) As String
        Dim OffsetMinutes = CInt(TimeZoneInfo.Local.GetUtcOffset(localTime).TotalMinutes)
        Return localTime.ToString("yyyyMMddHHmmss.ffffff", CultureInfo.InvariantCulture) & If(OffsetMinutes < 0, "-", "+") & Math.Abs(OffsetMinutes).ToString("000")
    End Function
End Class
