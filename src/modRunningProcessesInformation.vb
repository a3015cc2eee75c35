''' <summary>
''' Lists running processes from the WMI class Win32_Process on the main form's processes tab and,
''' when asked, writes them to the report log as one section with a heading for each group. It keeps
''' the same order as the other populate routines: clear the cancel flag, lock Populate, fill and
''' size the list, show the group count, optionally log, then restore the controls in the exit block
''' that both paths reach.
''' </summary>
Module modRunningProcessesInformation

    Public Sub GetRunningProcessesToLog(ByVal ToLog As Boolean)
        On Error GoTo GetRunningProcessesToLog_Error
        Dim strProgress As String

        blnRunningProcessesCancelFlag = False

        With Windows_Environment_Assessment_Standard
            .btnCancelRunningProcesses.Enabled = True
            .btnPopulateRunningProcesses.Enabled = False
            .lblRunningProcessesCount.Text = "0"
            .lblRunningProcessesStatus.Text = "Populating..."

            ' WMI class names are not case sensitive, so the lowercase name still selects
            ' Win32_Process.
            ManagementInfoToListView("win32_process", .lstRunningProcesses, True, 200, 2000, blnRunningProcessesCancelFlag, .lblRunningProcessesCount)

            ResizeListViewColumns(.lstRunningProcesses, ColumnHeaderAutoResizeStyle.HeaderSize)

            .lblRunningProcessesCount.Text = .lstRunningProcesses.Groups.Count

            If ToLog = True Then
                strProgress = ""
                Dim LastRecordGroup As String = ""

                For IndexCount As Integer = 0 To .lstRunningProcesses.Items.Count - 1 Step 1
                    If LastRecordGroup <> .lstRunningProcesses.Items(IndexCount).Group.ToString Then
                        LastRecordGroup = .lstRunningProcesses.Items(IndexCount).Group.ToString
                        strProgress = strProgress & vbNewLine & "-----" & LastRecordGroup & "-----" & vbNewLine
                    End If
                    strProgress = strProgress & .lstRunningProcesses.Items(IndexCount).Text & ": " & .lstRunningProcesses.Items(IndexCount).SubItems(1).Text & vbNewLine
                    System.Windows.Forms.Application.DoEvents()
                Next

                WriteLogBlankLine()
                ' Running Processes is the title that SearchReportRoutine's Running Processes
                ' search looks for. The end line uses different wording, End Running Processes,
                ' without "of".
                WriteLogSectionHeader("Running Processes")
                WriteLogDivider()
                WriteToLog(strProgress, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End Running Processes")
                WriteLogBlankLine()
            End If

        End With

GetRunningProcessesToLog_Exit:
        ' Runs on both the normal and the error path, so Populate can be used again.
        Windows_Environment_Assessment_Standard.lblRunningProcessesStatus.Text = ""
        Windows_Environment_Assessment_Standard.btnCancelRunningProcesses.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulateRunningProcesses.Enabled = True
        blnRunningProcessesCancelFlag = False
        Exit Sub

GetRunningProcessesToLog_Error:

        ' The error log uses a longer name than the section title.
        WriteToErrorLogFile("Running Processes Information", ErrorNumber:=ERROR_NUMBER_AND_DESCRIPTION)

        Resume GetRunningProcessesToLog_Exit

    End Sub


End Module
