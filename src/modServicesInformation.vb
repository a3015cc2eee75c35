''' <summary>
''' Fills the services list view on the main form from the win32_service WMI class and, when ToLog
''' is True, copies its rows into the log as one titled section. For the run the populate button is
''' disabled and the cancel button enabled, and both are restored at the end. The shared cancel flag
''' is cleared both before and after the run, so a cancel request left over from an earlier run
''' cannot stop this one.
''' </summary>
Module modServicesInformation

    Public Sub GetServicesInformationToLog(ToLog As Boolean)
        ' Any runtime error resumes at the statement after the one that failed, so the routine
        ' carries on to restore the buttons and the status label.
        On Error GoTo errHandler
        blnServicesInformationCancelFlag = False
        With Windows_Environment_Assessment_Standard
            .btnCancelServicesInformation.Enabled = True
            .btnPopulateServicesInformation.Enabled = False
            .lblServicesInformationCount.Text = "0"
            .lblServicesInformationStatus.Text = "Populating..."
            ManagementInfoToListView("win32_service", .lstServicesInformation, True, 200, 2000, blnServicesInformationCancelFlag, .lblServicesInformationCount)
            ResizeListViewColumns(.lstServicesInformation, ColumnHeaderAutoResizeStyle.HeaderSize)
            ' The label shows the number of groups in the list, not the number of rows.
            .lblServicesInformationCount.Text = .lstServicesInformation.Groups.Count
            If ToLog = True Then
                Dim log As String = ""
                Dim prevGroupName As String = ""
                For i As Integer = 0 To .lstServicesInformation.Items.Count - 1
                    ' Rows are read in list order, and a "-----header-----" line is added whenever
                    ' the group header text changes. If groups were interleaved in the list, their
                    ' header would be written again.
                    If prevGroupName <> .lstServicesInformation.Items(i).Group.ToString Then
                        prevGroupName = .lstServicesInformation.Items(i).Group.ToString
                        log += vbNewLine & "-----" & prevGroupName & "-----" & vbNewLine
                    End If
                    log += .lstServicesInformation.Items(i).Text & ": " & .lstServicesInformation.Items(i).SubItems(1).Text & vbNewLine
                    Application.DoEvents()
                Next
                WriteLogBlankLine()
                WriteLogSectionHeader("Services Information")
                WriteLogDivider()
                WriteToLog(log, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End Services Information")
                WriteLogBlankLine()
            End If
            .lblServicesInformationStatus.Text = ""
            .btnCancelServicesInformation.Enabled = False
            .btnPopulateServicesInformation.Enabled = True
        End With
        blnServicesInformationCancelFlag = False
        Exit Sub
errHandler:
        Resume Next
    End Sub

End Module
