' Fills the physical memory list view from the Win32_PhysicalMemory WMI class and, when ToLog is
' True, writes its rows to the log grouped under -----group----- headers. The cancel flag is
' cleared before and after the run, and the populate and cancel buttons are swapped for its
' duration.
Option Explicit On
Imports System.Management

Module modPhysicalMemoryInformation
    Public Sub GetMemoryPhysicalInformationToLog(ByVal ToLog As Boolean)
        ' Errors resume at the next statement, so the status text and buttons are still restored
        ' after a failure.
        On Error GoTo ErrHandler
        blnMemoryPhysicalCancelFlag = False


        With Windows_Environment_Assessment_Standard


            .btnCancelMemoryPhysical.Enabled = True
            .btnPopulateMemoryPhysical.Enabled = False
            .lblMemoryPhysicalCount.Text = "0"


            .lblMemoryPhysicalStatus.Text = "Populating..."

            ManagementInfoToListView("Win32_PhysicalMemory", .lstMemoryPhysical, True, 200, 2000, blnMemoryPhysicalCancelFlag, .lblMemoryPhysicalCount)
            ResizeListViewColumns(.lstMemoryPhysical, ColumnHeaderAutoResizeStyle.HeaderSize)

            ' Shows the number of groups in the view after population.
            .lblMemoryPhysicalCount.Text = .lstMemoryPhysical.Groups.Count

            If ToLog Then
                Dim strText As String = ""
                Dim strGroup As String = ""
                Dim intIndex As Integer

                ' Items are walked in order, and a header is added each time the group differs
                ' from the previous item's. Each row is written as "label: value" from its first
                ' subitem.
                For intIndex = 0 To .lstMemoryPhysical.Items.Count - 1
                    If strGroup <> .lstMemoryPhysical.Items(intIndex).Group.ToString Then
                        strGroup = .lstMemoryPhysical.Items(intIndex).Group.ToString
                        strText = strText & vbNewLine & "-----" & strGroup & "-----" & vbNewLine
                    End If

                    strText = strText & .lstMemoryPhysical.Items(intIndex).Text & ": " & .lstMemoryPhysical.Items(intIndex).SubItems(1).Text & vbNewLine

                    Application.DoEvents()


                Next


                WriteLogBlankLine()
                WriteLogSectionHeader("Physical Memory Information")
                WriteLogDivider()
                WriteToLog(strText, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End of Physical Memory Information")
                WriteLogBlankLine()

            End If

            .lblMemoryPhysicalStatus.Text = ""
            .btnCancelMemoryPhysical.Enabled = False
            .btnPopulateMemoryPhysical.Enabled = True


        End With
        ' Cleared at the end so a cancel does not carry over to the next call.
        blnMemoryPhysicalCancelFlag = False
        Exit Sub
ErrHandler:
        Resume Next
    End Sub
End Module
