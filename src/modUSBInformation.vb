Module modUSBInformation

    ''' <summary>
    ''' Fills lstUSBControllerInformation with one group per Win32_USBController object and, when
    ''' ToLog is True, writes the same rows to the log. The tab has no Cancel button, count or
    ''' status label.
    ''' </summary>
    Public Sub GetUSBControllerInformationToLog(ToLog As Boolean)
        ' Any runtime error resumes at the next statement, so the Populate button is restored.
        On Error GoTo errHandler
        With Windows_Environment_Assessment_Standard
            .btnPopulateUSBControllerInformation.Enabled = False
            ManagementInfoToListView("Win32_USBController", .lstUSBControllerInformation, True, 200, 2000, False)
            ResizeListViewColumns(.lstUSBControllerInformation, ColumnHeaderAutoResizeStyle.HeaderSize)
            If ToLog = True Then
                Dim log As String = ""
                Dim prevGroupName As String = ""
                For i As Integer = 0 To .lstUSBControllerInformation.Items.Count - 1
                    ' A header is written each time the group changes.
                    If prevGroupName <> .lstUSBControllerInformation.Items(i).Group.ToString Then
                        prevGroupName = .lstUSBControllerInformation.Items(i).Group.ToString
                        log += vbNewLine & "-----" & prevGroupName & "-----" & vbNewLine
                    End If
                    log += .lstUSBControllerInformation.Items(i).Text & ": " & .lstUSBControllerInformation.Items(i).SubItems(1).Text & vbNewLine
                    Application.DoEvents()
                Next
                WriteLogBlankLine()
                WriteLogSectionHeader("USB Controller Information")
                WriteLogDivider()
                WriteToLog(log, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End Of USB Controller Information")
                WriteLogBlankLine()
            End If
            .btnPopulateUSBControllerInformation.Enabled = True
        End With
        Exit Sub
errHandler:
        Resume Next
    End Sub

    ''' <summary>
    ''' Fills lstUSBHubInformation with one group per Win32_USBHub object and, when
    ''' ToLog is True, writes the same rows to the log. The tab has no Cancel button, count or
    ''' status label.
    ''' </summary>
    Public Sub GetUSBHubInformationToLog(ToLog As Boolean)
        ' Any runtime error resumes at the next statement, so the Populate button is restored.
        On Error GoTo errHandler
        With Windows_Environment_Assessment_Standard
            .btnPopulateUSBHubInformation.Enabled = False
            ManagementInfoToListView("Win32_USBHub", .lstUSBHubInformation, True, 200, 2000, False)
            ResizeListViewColumns(.lstUSBHubInformation, ColumnHeaderAutoResizeStyle.HeaderSize)
            If ToLog = True Then
                Dim log As String = ""
                Dim prevGroupName As String = ""
                For i As Integer = 0 To .lstUSBHubInformation.Items.Count - 1
                    ' A header is written each time the group changes.
                    If prevGroupName <> .lstUSBHubInformation.Items(i).Group.ToString Then
                        prevGroupName = .lstUSBHubInformation.Items(i).Group.ToString
                        log += vbNewLine & "-----" & prevGroupName & "-----" & vbNewLine
                    End If
                    log += .lstUSBHubInformation.Items(i).Text & ": " & .lstUSBHubInformation.Items(i).SubItems(1).Text & vbNewLine
                    Application.DoEvents()
                Next
                WriteLogBlankLine()
                WriteLogSectionHeader("USB Hub Information")
                WriteLogDivider()
                WriteToLog(log, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End Of USB Hub Information")
                WriteLogBlankLine()
            End If
            .btnPopulateUSBHubInformation.Enabled = True
        End With
        Exit Sub
errHandler:
        Resume Next
    End Sub

End Module
