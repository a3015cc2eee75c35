''' <summary>
''' Element type of strGridTabFilterSettings; nothing reads or writes its members.
''' </summary>
Public Class clsFilterList
End Class
