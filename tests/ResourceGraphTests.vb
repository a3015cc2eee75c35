Imports System.Drawing
Imports System.Reflection

''' <summary>System Information's resource usage graphs (tmrPerformanceCounter).</summary>
Public Class ResourceGraphTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseProgram()
    End Sub

    <Fact>
    Public Sub EachTickShowsAPercentageAndAddsAPointToEachGraphUpToWhatItsWidthHolds()
        Dim main = StartProgram("")
        main.tabCtlInformation.SelectTab(main.tabSystemInformation)
        main.trkbarGraphUpdateSpeed.Value = 4
        Dim labels = {main.lblCPUUsageValue, main.lblMemoryUsageValue, main.lblPageFileUsageValue, main.lblDiskTimeUsageValue}
        Dim lists = {"cpu_pt", "memory_pt", "pagingfile_pt", "DiskTime_pt"}.Select(Function(name) CType(main.GetType.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main), List(Of Point))).ToArray
        ' At the trackbar's last position a point stands every 20 pixels.
        Dim intHeld As Integer = main.picCPUUsage.Width \ 20

        For intTick As Integer = 1 To intHeld + 2
            Dim counts = lists.Select(Function(pt) pt.Count).ToArray
            For Each lbl In labels
                lbl.Text = ""
            Next
            GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.tmrPerformanceCounter, {EventArgs.Empty})
            For intGraph As Integer = 0 To 3
                ' The ticks come back to back: Mono's counters, read with no time between, may
                ' answer below zero.
                Assert.Matches("^-?\d+ %$", labels(intGraph).Text)
                Assert.Equal(Math.Min(counts(intGraph) + 1, intHeld), lists(intGraph).Count)
            Next
        Next
    End Sub
End Class
