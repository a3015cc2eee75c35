Module modMultimediaCodecsInformation

    ''' <summary>
    ''' Fills lstMultimediaCodecsInformation with one group per Win32_CodecFile object and, when
    ''' ToLog is True, writes the same rows to the log. The tab has no Cancel button, count or
    ''' status label.
    ''' </summary>
    Public Sub GetMultimediaCodecsInformationToLog(ToLog As Boolean)
        ' Any runtime error resumes at the next statement, so the Populate button is restored.
        On Error GoTo errHandler
        With Windows_Environment_Assessment_Standard
            .btnPopulateMultimediaCodecsInformation.Enabled = False
            ManagementInfoToListView("Win32_CodecFile", .lstMultimediaCodecsInformation, True, 200, 2000, False)
            ResizeListViewColumns(.lstMultimediaCodecsInformation, ColumnHeaderAutoResizeStyle.HeaderSize)
            If ToLog = True Then
                Dim log As String = ""
                Dim prevGroupName As String = ""
                For i As Integer = 0 To .lstMultimediaCodecsInformation.Items.Count - 1
                    ' A header is written each time the group changes.
                    If prevGroupName <> .lstMultimediaCodecsInformation.Items(i).Group.ToString Then
                        prevGroupName = .lstMultimediaCodecsInformation.Items(i).Group.ToString
                        log += vbNewLine & "-----" & prevGroupName & "-----" & vbNewLine
                    End If
                    log += .lstMultimediaCodecsInformation.Items(i).Text & ": " & .lstMultimediaCodecsInformation.Items(i).SubItems(1).Text & vbNewLine
                    Application.DoEvents()
                Next
                WriteLogBlankLine()
                WriteLogSectionHeader("Multimedia Codecs Information")
                WriteLogDivider()
                WriteToLog(log, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End Of Multimedia Codecs Information")
                WriteLogBlankLine()
            End If
            .btnPopulateMultimediaCodecsInformation.Enabled = True
        End With
        Exit Sub
errHandler:
        Resume Next
    End Sub

End Module
