''' <summary>
''' Fills three list views on the main assessment form with WMI data about printer drivers, printers
''' and print jobs, and can also copy each list into the report log. The three subs follow one
''' pattern: clear their cancel flag, swap the Populate and Cancel buttons, hand a class name, the
''' list, the flag and a count label to ManagementInfoToListView, size the columns, then show how
''' many groups came back. When asked, each walks its list in item order and writes one log section,
''' with a group heading before each new group. An exit block restores the buttons and status on
''' success and on error alike. PrinterLanguageMode separately turns a printer language number into
''' a short name.
''' </summary>
Module modPrinterRelatedInformation

    ''' <summary>
    ''' ToLog only decides whether the list is also written to the log. The list view is filled
    ''' either way, so calling with False just refreshes the tab.
    ''' </summary>
    Public Sub GetPrinterDriversInformationToLog(ByVal ToLog As Boolean)
        On Error GoTo GetPrinterDriversInformationToLog_Error
        Dim strProgress As String

        ' Cleared before the fetch so a cancel left over from an earlier run does not carry into
        ' this one. The same flag is handed to ManagementInfoToListView below.
        blnPrinterDriversCancelFlag = False

        ' Populate is disabled while the fetch runs so it cannot be started twice, and Cancel is
        ' enabled only for that time. The status and count show work in progress until the exit
        ' block resets them.
        With Windows_Environment_Assessment_Standard
            .btnCancelPrinterDrivers.Enabled = True
            .btnPopulatePrinterDrivers.Enabled = False
            .lblPrinterDriversCount.Text = "0"
            .lblPrinterDriversStatus.Text = "Populating..."

            ' Passes the bare WMI class name Win32_PrinterDriver. The reliability module passes a
            ' full SELECT query to the same routine, so both forms are accepted. True, 200 and
            ' 2000 are passed through as given.
            ManagementInfoToListView("Win32_PrinterDriver", .lstPrinterDrivers, True, 200, 2000, blnPrinterDriversCancelFlag, .lblPrinterDriversCount)

            ' Sizing runs after the rows are in, so each column is fitted to its header text
            ' rather than to its longest value.
            ResizeListViewColumns(.lstPrinterDrivers, ColumnHeaderAutoResizeStyle.HeaderSize)

            ' The label counts groups, not rows. If two drivers each had their own group of five
            ' rows, it would read 2, not 10.
            .lblPrinterDriversCount.Text = .lstPrinterDrivers.Groups.Count.ToString

            If ToLog = True Then
                strProgress = ""
                Dim LastRecordGroup As String = ""

                ' Builds the whole section as one string before writing it. A heading line is
                ' added only when an item's group differs from the previous item's group, so each
                ' group's items must sit together. Example: A and B in G1, then C in G2, give a
                ' blank line, -----G1-----, A: a, B: b, a blank line, -----G2-----, C: c.
                For IndexCount As Integer = 0 To .lstPrinterDrivers.Items.Count - 1 Step 1
                    ' Group.ToString gives the group's header text. Every item needs a group and
                    ' at least a second column. Without them an error jumps to the error label and
                    ' nothing reaches the log.
                    If LastRecordGroup <> .lstPrinterDrivers.Items(IndexCount).Group.ToString Then
                        LastRecordGroup = .lstPrinterDrivers.Items(IndexCount).Group.ToString
                        strProgress = strProgress & vbNewLine & "-----" & LastRecordGroup & "-----" & vbNewLine
                    End If
                    strProgress = strProgress & .lstPrinterDrivers.Items(IndexCount).Text & ": " & .lstPrinterDrivers.Items(IndexCount).SubItems(1).Text & vbNewLine
                    ' Lets the window repaint and take input while a long list is turned into
                    ' text.
                    System.Windows.Forms.Application.DoEvents()
                Next

                WriteLogBlankLine()
                ' This title is the text inside the Printer Drivers Information heading that
                ' SearchReportRoutine looks for, so the two must change together.
                WriteLogSectionHeader("Printer Drivers Information")
                WriteLogDivider()
                ' The built text already begins with a newline from its first group heading.
                WriteToLog(strProgress, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End of Printer Drivers Information")
                WriteLogBlankLine()
            End If

        End With

GetPrinterDriversInformationToLog_Exit:
        ' Runs on both the normal and the error path, so Populate can be used again and the flag is
        ' left clear after every call.
        Windows_Environment_Assessment_Standard.lblPrinterDriversStatus.Text = ""
        Windows_Environment_Assessment_Standard.btnCancelPrinterDrivers.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulatePrinterDrivers.Enabled = True
        blnPrinterDriversCancelFlag = False
        Exit Sub

GetPrinterDriversInformationToLog_Error:

        ' Any runtime error in the body lands here, from the list fill or from the log loop. It is
        ' recorded under this section's name, and Resume then clears the error and reuses the exit
        ' block.
        WriteToErrorLogFile("Printer Drivers Information", ErrorNumber:=ERROR_NUMBER_AND_DESCRIPTION)

        Resume GetPrinterDriversInformationToLog_Exit

    End Sub

    ''' <summary>
    ''' Same steps as the printer drivers routine for the WMI class Win32_Printer, using its own
    ''' flag, buttons, labels and list. Its exit block resets them the same way on both paths.
    ''' </summary>
    Public Sub GetPrinterInformationToLog(ByVal ToLog As Boolean)
        On Error GoTo GetPrinterInformationToLog_Error
        Dim strProgress As String

        blnPrinterInformationCancelFlag = False

        With Windows_Environment_Assessment_Standard
            .btnCancelPrinterInformation.Enabled = True
            .btnPopulatePrinterInformation.Enabled = False
            .lblPrinterInformationCount.Text = "0"
            .lblPrinterInformationStatus.Text = "Populating..."

            ManagementInfoToListView("Win32_Printer", .lstPrinterInformation, True, 200, 2000, blnPrinterInformationCancelFlag, .lblPrinterInformationCount)

            ResizeListViewColumns(.lstPrinterInformation, ColumnHeaderAutoResizeStyle.HeaderSize)

            .lblPrinterInformationCount.Text = .lstPrinterInformation.Groups.Count.ToString

            If ToLog = True Then
                strProgress = ""
                Dim LastRecordGroup As String = ""

                For IndexCount As Integer = 0 To .lstPrinterInformation.Items.Count - 1 Step 1
                    If LastRecordGroup <> .lstPrinterInformation.Items(IndexCount).Group.ToString Then
                        LastRecordGroup = .lstPrinterInformation.Items(IndexCount).Group.ToString
                        strProgress = strProgress & vbNewLine & "-----" & LastRecordGroup & "-----" & vbNewLine
                    End If
                    strProgress = strProgress & .lstPrinterInformation.Items(IndexCount).Text & ": " & .lstPrinterInformation.Items(IndexCount).SubItems(1).Text & vbNewLine
                    System.Windows.Forms.Application.DoEvents()
                Next

                WriteLogBlankLine()
                ' Matches the Printer Information heading that the report search uses.
                WriteLogSectionHeader("Printer Information")
                WriteLogDivider()
                WriteToLog(strProgress, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End of Printer Information")
                WriteLogBlankLine()
            End If

        End With

GetPrinterInformationToLog_Exit:
        Windows_Environment_Assessment_Standard.lblPrinterInformationStatus.Text = ""
        Windows_Environment_Assessment_Standard.btnCancelPrinterInformation.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulatePrinterInformation.Enabled = True
        blnPrinterInformationCancelFlag = False
        Exit Sub

GetPrinterInformationToLog_Error:

        WriteToErrorLogFile("Printer Information", ErrorNumber:=ERROR_NUMBER_AND_DESCRIPTION)

        Resume GetPrinterInformationToLog_Exit

    End Sub

    ''' <summary>
    ''' Same pattern for Win32_PrintJob. If the list holds no items, the loop is skipped, the label
    ''' shows 0 and the logged section has an empty body between its start and end lines.
    ''' </summary>
    Public Sub GetPrintJobsInformationToLog(ByVal ToLog As Boolean)
        On Error GoTo GetPrintJobsInformationToLog_Error
        Dim strProgress As String

        blnPrintJobsCancelFlag = False

        With Windows_Environment_Assessment_Standard
            .btnCancelPrintJobs.Enabled = True
            .btnPopulatePrintJobs.Enabled = False
            .lblPrintJobsInformationCount.Text = "0"
            .lblPrintJobsInformationStatus.Text = "Populating..."

            ManagementInfoToListView("Win32_PrintJob", .lstPrintJobsInformation, True, 200, 2000, blnPrintJobsCancelFlag, .lblPrintJobsInformationCount)

            ResizeListViewColumns(.lstPrintJobsInformation, ColumnHeaderAutoResizeStyle.HeaderSize)

            .lblPrintJobsInformationCount.Text = .lstPrintJobsInformation.Groups.Count.ToString

            If ToLog = True Then
                strProgress = ""
                Dim LastRecordGroup As String = ""

                For IndexCount As Integer = 0 To .lstPrintJobsInformation.Items.Count - 1 Step 1
                    If LastRecordGroup <> .lstPrintJobsInformation.Items(IndexCount).Group.ToString Then
                        LastRecordGroup = .lstPrintJobsInformation.Items(IndexCount).Group.ToString
                        strProgress = strProgress & vbNewLine & "-----" & LastRecordGroup & "-----" & vbNewLine
                    End If
                    strProgress = strProgress & .lstPrintJobsInformation.Items(IndexCount).Text & ": " & .lstPrintJobsInformation.Items(IndexCount).SubItems(1).Text & vbNewLine
                    System.Windows.Forms.Application.DoEvents()
                Next

                WriteLogBlankLine()
                ' Print Jobs Information is the heading the print jobs search menu entry looks
                ' for.
                WriteLogSectionHeader("Print Jobs Information")
                WriteLogDivider()
                WriteToLog(strProgress, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End of Print Jobs Information")
                WriteLogBlankLine()
            End If

        End With

GetPrintJobsInformationToLog_Exit:
        Windows_Environment_Assessment_Standard.lblPrintJobsInformationStatus.Text = ""
        Windows_Environment_Assessment_Standard.btnCancelPrintJobs.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulatePrintJobs.Enabled = True
        blnPrintJobsCancelFlag = False
        Exit Sub

GetPrintJobsInformationToLog_Error:

        WriteToErrorLogFile("Print Jobs Information", ErrorNumber:=ERROR_NUMBER_AND_DESCRIPTION)

        Resume GetPrintJobsInformationToLog_Exit

    End Sub

    ''' <summary>
    ''' Maps a printer language number to a short name. The result starts as the number's own
    ''' digits, so 0, 51 or -1 come back as "0", "51" or "-1", while 3 returns PCL and 48 returns
    ''' XPS.
    ''' </summary>
    Public Function PrinterLanguageMode(ByVal PrinterLanguageValue As Integer) As String
        Dim LanguageType As String
        LanguageType = CStr(PrinterLanguageValue)

        ' Each test stands alone and the values are distinct, so at most one of them replaces the
        ' digits.
        If PrinterLanguageValue = 1 Then
            LanguageType = "Other"
        End If

        If PrinterLanguageValue = 2 Then
            LanguageType = "Unknown"
        End If

        If PrinterLanguageValue = 3 Then
            LanguageType = "PCL"
        End If

        If PrinterLanguageValue = 4 Then
            LanguageType = "HPGL"
        End If

        If PrinterLanguageValue = 5 Then
            LanguageType = "PJL"
        End If

        If PrinterLanguageValue = 6 Then
            LanguageType = "PS"
        End If

        If PrinterLanguageValue = 7 Then
            LanguageType = "PSPrinter"
        End If

        If PrinterLanguageValue = 8 Then
            LanguageType = "IPDS"
        End If

        If PrinterLanguageValue = 9 Then
            LanguageType = "PPDS"
        End If

        If PrinterLanguageValue = 10 Then
            LanguageType = "EscapeP"
        End If

        If PrinterLanguageValue = 11 Then
            LanguageType = "Epson"
        End If

        If PrinterLanguageValue = 12 Then
            LanguageType = "DDIF"
        End If

        If PrinterLanguageValue = 13 Then
            LanguageType = "Interpress"
        End If

        If PrinterLanguageValue = 14 Then
            LanguageType = "ISO6429"
        End If

        If PrinterLanguageValue = 15 Then
            LanguageType = "LineData"
        End If

        If PrinterLanguageValue = 16 Then
            LanguageType = "DODCA"
        End If

        If PrinterLanguageValue = 17 Then
            LanguageType = "REGIS"
        End If

        If PrinterLanguageValue = 18 Then
            LanguageType = "SCS"
        End If

        If PrinterLanguageValue = 19 Then
            LanguageType = "SPDL"
        End If

        If PrinterLanguageValue = 20 Then
            LanguageType = "TEK4014"
        End If

        If PrinterLanguageValue = 21 Then
            LanguageType = "PDS"
        End If

        If PrinterLanguageValue = 22 Then
            LanguageType = "IGP"
        End If

        If PrinterLanguageValue = 23 Then
            LanguageType = "CodeV"
        End If

        If PrinterLanguageValue = 24 Then
            LanguageType = "DSCDSE"
        End If

        If PrinterLanguageValue = 25 Then
            LanguageType = "WPS"
        End If

        If PrinterLanguageValue = 26 Then
            LanguageType = "LN03"
        End If

        If PrinterLanguageValue = 27 Then
            LanguageType = "CCITT"
        End If

        If PrinterLanguageValue = 28 Then
            LanguageType = "QUIC"
        End If

        If PrinterLanguageValue = 29 Then
            LanguageType = "CPAP"
        End If

        If PrinterLanguageValue = 30 Then
            LanguageType = "DecPPL"
        End If

        If PrinterLanguageValue = 31 Then
            LanguageType = "SimpleText"
        End If

        If PrinterLanguageValue = 32 Then
            LanguageType = "NPAP"
        End If

        If PrinterLanguageValue = 33 Then
            LanguageType = "DOC"
        End If

        If PrinterLanguageValue = 34 Then
            LanguageType = "imPress"
        End If

        If PrinterLanguageValue = 35 Then
            LanguageType = "Pinwriter"
        End If

        If PrinterLanguageValue = 36 Then
            LanguageType = "NPDL"
        End If

        If PrinterLanguageValue = 37 Then
            LanguageType = "NEC201PL"
        End If

        If PrinterLanguageValue = 38 Then
            LanguageType = "Automatic"
        End If

        If PrinterLanguageValue = 39 Then
            LanguageType = "Pages"
        End If

        If PrinterLanguageValue = 40 Then
            LanguageType = "LIPS"
        End If

        If PrinterLanguageValue = 41 Then
            LanguageType = "TIFF"
        End If

        If PrinterLanguageValue = 42 Then
            LanguageType = "Diagnostic"
        End If

        If PrinterLanguageValue = 43 Then
            LanguageType = "CaPSL"
        End If

        If PrinterLanguageValue = 44 Then
            LanguageType = "EXCL"
        End If

        If PrinterLanguageValue = 45 Then
            LanguageType = "LCDS"
        End If

        If PrinterLanguageValue = 46 Then
            LanguageType = "XES"
        End If

        If PrinterLanguageValue = 47 Then
            LanguageType = "MIME"
        End If

        If PrinterLanguageValue = 48 Then
            LanguageType = "XPS"
        End If

        If PrinterLanguageValue = 49 Then
            LanguageType = "HPGL2"
        End If

        If PrinterLanguageValue = 50 Then
            LanguageType = "PCLXL"
        End If

        Return LanguageType

    End Function

End Module
