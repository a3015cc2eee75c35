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
End Class
