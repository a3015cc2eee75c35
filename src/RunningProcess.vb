''' <summary>
''' Element type of StartProcessList; nothing reads or writes its members.
''' </summary>
Public Class RunningProcess
End Class
