Module modCPUInformation

    ''' <summary>
    ''' Fills lstCPUInformation with one group per Win32_Processor object and, when ToLog is True,
    ''' writes the same rows to the log. The CPU tab has no Cancel button, count or status label.
    ''' </summary>
    Public Sub GetCPUInformationToLog(ToLog As Boolean)
        ' Any runtime error resumes at the next statement, so the Populate button is restored.
        On Error GoTo errHandler
        With Windows_Environment_Assessment_Standard
            .btnPopulateCPUInformation.Enabled = False
            ManagementInfoToListView("Win32_Processor", .lstCPUInformation, True, 200, 2000, False)
            ResizeListViewColumns(.lstCPUInformation, ColumnHeaderAutoResizeStyle.HeaderSize)
            If ToLog = True Then
                Dim log As String = ""
                Dim prevGroupName As String = ""
                For i As Integer = 0 To .lstCPUInformation.Items.Count - 1
                    ' A header is written each time the group changes.
                    If prevGroupName <> .lstCPUInformation.Items(i).Group.ToString Then
                        prevGroupName = .lstCPUInformation.Items(i).Group.ToString
                        log += vbNewLine & "-----" & prevGroupName & "-----" & vbNewLine
                    End If
                    log += .lstCPUInformation.Items(i).Text & ": " & .lstCPUInformation.Items(i).SubItems(1).Text & vbNewLine
                    Application.DoEvents()
                Next
                WriteLogBlankLine()
                WriteLogSectionHeader("CPU Information")
                WriteLogDivider()
                WriteToLog(log, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End Of CPU Information")
                WriteLogBlankLine()
            End If
            .btnPopulateCPUInformation.Enabled = True
        End With
        Exit Sub
errHandler:
        Resume Next
    End Sub

End Module
