Partial Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    Public WithEvents perfcountCPU As System.Diagnostics.PerformanceCounter
    Public WithEvents perfcountMemory As System.Diagnostics.PerformanceCounter
    Public WithEvents perfcountDiskTime As System.Diagnostics.PerformanceCounter
End Class
