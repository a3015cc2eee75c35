''' <summary>
''' Populates two list views on the main form from Win32_Share, each filtered by its own pair of
''' Type values, and can write each list to the log as a titled section. Both routines follow the
''' same sequence: clear the cancel flag, swap the populate and cancel buttons, let
''' ManagementInfoToListView fill the list, size the columns, show the group count, build the log
''' text, then restore the controls and clear the flag again. Each routine uses its own flag,
''' buttons, labels and list.
''' </summary>
Module modSharesInformation

    Public Sub GetLocalShareInformationPrinter(ToLog As Boolean)
        ' An error resumes at the next statement, so the routine still reaches the lines that
        ' re-enable the populate button.
        On Error GoTo errHandler
        blnPrinterSharesCancelFlag = False
        With Windows_Environment_Assessment_Standard
            .btnCancelPrinterShares.Enabled = True
            .btnPopulatePrinterShares.Enabled = False
            .lblPrinterSharesCount.Text = "0"
            .lblPrinterSharesStatus.Text = "Populating..."
            ' The WHERE clause keeps only shares whose Type equals one of the two listed values.
            ' The storage routine uses a different pair, so no share can appear in both lists.
            ManagementInfoToListView("Select * from Win32_Share WHERE Type = 2147483649 OR Type = 1",
            .lstPrinterShares, True, 200, 2000, blnPrinterSharesCancelFlag, .lblPrinterSharesCount)
            ResizeListViewColumns(.lstPrinterShares, ColumnHeaderAutoResizeStyle.HeaderSize)
            ' The count shown is the number of groups, which replaces the running count the fill
            ' call was given.
            .lblPrinterSharesCount.Text = .lstPrinterShares.Groups.Count
            If ToLog = True Then
                Dim log As String = ""
                Dim prevGroupName As String = ""
                For i As Integer = 0 To .lstPrinterShares.Items.Count - 1
                    ' A header line is written each time the group header text differs from the
                    ' previous row's header. For example, two shares with three rows each produce
                    ' two headers and six "name: value" lines.
                    If prevGroupName <> .lstPrinterShares.Items(i).Group.ToString Then
                        prevGroupName = .lstPrinterShares.Items(i).Group.ToString
                        log += vbNewLine & "-----" & prevGroupName & "-----" & vbNewLine
                    End If
                    ' SubItems(1) is the second column, because SubItems(0) holds the item's own
                    ' text.
                    log += .lstPrinterShares.Items(i).Text & ": " & .lstPrinterShares.Items(i).SubItems(1).Text & vbNewLine
                    ' Yields to the message loop on each row so the form stays responsive while
                    ' the text is built.
                    Application.DoEvents()
                Next
                WriteLogBlankLine()
                WriteLogSectionHeader("Windows Local Shares - Printer Share")
                WriteLogDivider()
                WriteToLog(log, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End Of Windows Local Shares - Printer Share")
                WriteLogBlankLine()
            End If
            .lblPrinterSharesStatus.Text = ""
            .btnCancelPrinterShares.Enabled = False
            .btnPopulatePrinterShares.Enabled = True
        End With
        blnPrinterSharesCancelFlag = False
        Exit Sub
errHandler:
        Resume Next
    End Sub

    Public Sub GetLocalShareInformationStorage(ToLog As Boolean)
        On Error GoTo errHandler
        ' Cleared first so that a cancel clicked during a previous run does not end this fill at
        ' once.
        blnStorageSharesCancelFlag = False
        With Windows_Environment_Assessment_Standard
            .btnCancelStorageShares.Enabled = True
            .btnPopulateStorageShares.Enabled = False
            .lblStorageSharesCount.Text = "0"
            .lblStorageSharesStatus.Text = "Populating..."
            ' Same fill as the printer routine, but with the other pair of Type values.
            ManagementInfoToListView("Select * from Win32_Share WHERE Type = 2147483648 OR Type = 0",
            .lstStorageShares, True, 200, 2000, blnStorageSharesCancelFlag, .lblStorageSharesCount)
            ResizeListViewColumns(.lstStorageShares, ColumnHeaderAutoResizeStyle.HeaderSize)
            .lblStorageSharesCount.Text = .lstStorageShares.Groups.Count
            If ToLog = True Then
                Dim log As String = ""
                Dim prevGroupName As String = ""
                For i As Integer = 0 To .lstStorageShares.Items.Count - 1
                    If prevGroupName <> .lstStorageShares.Items(i).Group.ToString Then
                        prevGroupName = .lstStorageShares.Items(i).Group.ToString
                        log += vbNewLine & "-----" & prevGroupName & "-----" & vbNewLine
                    End If
                    log += .lstStorageShares.Items(i).Text & ": " & .lstStorageShares.Items(i).SubItems(1).Text & vbNewLine
                    Application.DoEvents()
                Next
                WriteLogBlankLine()
                WriteLogSectionHeader("Windows Local Shares - Folder Share")
                WriteLogDivider()
                WriteToLog(log, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End Of Windows Local Shares - Foilder Share")
                WriteLogBlankLine()
            End If
            .lblStorageSharesStatus.Text = ""
            .btnCancelStorageShares.Enabled = False
            .btnPopulateStorageShares.Enabled = True
        End With
        ' Cleared again so that a cancel click arriving after the fill has finished has no effect
        ' on the next run.
        blnStorageSharesCancelFlag = False
        Exit Sub
errHandler:
        Resume Next
    End Sub

End Module
