Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

End Class
