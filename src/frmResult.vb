''' <summary>
''' Shows text built by the main form (ShowColumnData writes its statements into txtResult).
''' </summary>
Public Class frmResult

End Class
