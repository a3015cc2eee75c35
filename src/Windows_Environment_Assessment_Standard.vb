Imports System.Collections.Generic

Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    Public blnDevelopment As Boolean = True
    ''' <summary>
    ''' Copied once when the form is created; changing blnDevelopment later leaves this flag
    ''' unchanged.
    ''' </summary>
    Public blnDoTabs As Boolean = blnDevelopment
    Dim intPerformanceGraphX As Integer = 0
    Dim intPerformanceGraphY As Integer = 0
    Dim cpu_pt As New List(Of System.Drawing.Point)()
    Dim memory_pt As New List(Of System.Drawing.Point)()
    Dim pagingfile_pt As New List(Of System.Drawing.Point)()
    Dim DiskTime_pt As New List(Of System.Drawing.Point)()

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                ' Mono's NotifyIcon does not join the components container: left to its finalizer,
                ' it leaves the tray after Mono has closed the display and the exit fails.
                NotifyIcon.Dispose()
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a point to each resource graph on every tick of tmrPerformanceCounter. Because of On Error
    ''' Resume Next, a counter that fails skips only its own graph.
    ''' </summary>
    Private Sub tmrPerformanceCounter_Tick(sender As Object, e As EventArgs) Handles tmrPerformanceCounter.Tick
        On Error Resume Next
        ' The points stand 2, 4, 10 or 20 pixels apart, one per tick, so a graph holds its width
        ' divided by this many ticks: the scale TimerBackgroundTasks shows in lblGraphingScale.
        intPerformanceGraphX = Choose(trkbarGraphUpdateSpeed.Value, 2, 4, 10, 20)
        AddPerformancePoint(cpu_pt, perfcountCPU.NextValue, lblCPUUsageValue, picCPUUsage)
        AddPerformancePoint(memory_pt, perfcountMemory.NextValue, lblMemoryUsageValue, picMemoryUsage)
        AddPerformancePoint(pagingfile_pt, 100 - My.Computer.Info.AvailableVirtualMemory / My.Computer.Info.TotalVirtualMemory * 100, lblPageFileUsageValue, picPagingFileUsage)
        AddPerformancePoint(DiskTime_pt, perfcountDiskTime.NextValue, lblDiskTimeUsageValue, picDiskTimeUsage)
    End Sub

    ''' <summary>
    ''' Shows the percentage in its label and adds it to the point list, dropping the oldest points the
    ''' graph's width no longer holds; the newest point stands at the right edge.
    ''' </summary>
    Private Sub AddPerformancePoint(pt As List(Of Point), sngValue As Single, lblValue As Label, picGraph As PictureBox)
        lblValue.Text = CInt(sngValue).ToString & " %"
        intPerformanceGraphY = picGraph.ClientSize.Height - 1
        pt.Add(New Point(0, intPerformanceGraphY - CInt(sngValue * intPerformanceGraphY / 100)))
        If pt.Count > picGraph.Width \ intPerformanceGraphX Then pt.RemoveRange(0, pt.Count - picGraph.Width \ intPerformanceGraphX)
        For intPoint As Integer = 0 To pt.Count - 1
            pt(intPoint) = New Point(picGraph.ClientSize.Width - 1 - (pt.Count - 1 - intPoint) * intPerformanceGraphX, pt(intPoint).Y)
        Next
        picGraph.Invalidate()
    End Sub

    Private Sub picCPUUsage_Paint(sender As Object, e As PaintEventArgs) Handles picCPUUsage.Paint
        If cpu_pt.Count > 1 Then e.Graphics.DrawLines(Pens.Green, cpu_pt.ToArray)
    End Sub

    Private Sub picMemoryUsage_Paint(sender As Object, e As PaintEventArgs) Handles picMemoryUsage.Paint
        If memory_pt.Count > 1 Then e.Graphics.DrawLines(Pens.Green, memory_pt.ToArray)
    End Sub

    Private Sub picPagingFileUsage_Paint(sender As Object, e As PaintEventArgs) Handles picPagingFileUsage.Paint
        If pagingfile_pt.Count > 1 Then e.Graphics.DrawLines(Pens.Green, pagingfile_pt.ToArray)
    End Sub

    Private Sub picDiskTimeUsage_Paint(sender As Object, e As PaintEventArgs) Handles picDiskTimeUsage.Paint
        If DiskTime_pt.Count > 1 Then e.Graphics.DrawLines(Pens.Green, DiskTime_pt.ToArray)
    End Sub
End Class
