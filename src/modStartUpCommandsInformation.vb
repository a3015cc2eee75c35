''' <summary>
''' Fills the startup commands list view on the main form from the Win32_StartupCommand WMI class
''' and, when ToLog is True, writes its rows to the log as one titled section. The populate and
''' cancel buttons are swapped for the run and restored afterwards. The shared cancel flag is
''' cleared before and after the run.
''' </summary>
Module modStartUpCommandsInformation

    Public Sub GetStartUpCommandsToLog(ToLog As Boolean)
        ' Errors resume at the next statement, so the controls are still restored at the end.
        On Error GoTo errHandler
        blnstartupCommandsCancelFlag = False
        With Windows_Environment_Assessment_Standard
            .btnCancelStartupCommands.Enabled = True
            .btnPopulateStartupCommands.Enabled = False
            .lblStartupCommandsCount.Text = "0"
            .lblStartupCommandsStatus.Text = "Populating..."
            ' The class name is passed as the query; the grouped rows and running count are
            ' produced by ManagementInfoToListView.
            ManagementInfoToListView("Win32_StartupCommand", .lstStartupCommands, True, 200, 2000, blnstartupCommandsCancelFlag, .lblStartupCommandsCount)
            ResizeListViewColumns(.lstStartupCommands, ColumnHeaderAutoResizeStyle.HeaderSize)
            ' Shows the number of groups rather than rows.
            .lblStartupCommandsCount.Text = .lstStartupCommands.Groups.Count
            If ToLog = True Then
                Dim log As String = ""
                Dim prevGroupName As String = ""
                For i As Integer = 0 To .lstStartupCommands.Items.Count - 1
                    ' A "-----header-----" line starts each run of rows with the same group header
                    ' text, and each row follows as "text: second column".
                    If prevGroupName <> .lstStartupCommands.Items(i).Group.ToString Then
                        prevGroupName = .lstStartupCommands.Items(i).Group.ToString
                        log += vbNewLine & "-----" & prevGroupName & "-----" & vbNewLine
                    End If
                    log += .lstStartupCommands.Items(i).Text & ": " & .lstStartupCommands.Items(i).SubItems(1).Text & vbNewLine
                    Application.DoEvents()
                Next
                WriteLogBlankLine()
                WriteLogSectionHeader("Windows Startup Commands")
                WriteLogDivider()
                WriteToLog(log, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End Of Windows Startup Commands")
                WriteLogBlankLine()
            End If
            .lblStartupCommandsStatus.Text = ""
            .btnCancelStartupCommands.Enabled = False
            .btnPopulateStartupCommands.Enabled = True
        End With
        blnstartupCommandsCancelFlag = False
        Exit Sub
errHandler:
        Resume Next
    End Sub

End Module
