''' <summary>
''' Fills the reliability records list on the main form from WMI, keeping only records generated
''' within the number of days set in the preferences window, and can copy the list into the report
''' log. The cutoff is taken from the current time, cut back to midnight and placed in a SELECT
''' query, which goes to the same list-filling routine the printer modules use. The count, logging
''' and reset steps then follow the same order as those modules, with the exit block reached on both
''' the normal and the error path.
''' </summary>
Module modReliabilityRecordsInformation

    Public Sub GetReliabilityRecordsInformationToLog(ByVal ToLog As Boolean)
        On Error GoTo GetReliabilityRecordsInformationToLog_Error
        Dim dtmDateSet As Date
        Dim NumberOfDaysInt As Integer
        Dim dtmCurrentDate As Date
        Dim strProgress As String
        Dim strQuery As String
        dtmCurrentDate = Now

        blnReliabilityRecordsCancelFlag = False

        With Windows_Environment_Assessment_Standard
            .btnCancelReliabilityRecords.Enabled = True
            .btnPopulateReliabilityRecords.Enabled = False
            .lblReliabilityRecordsCount.Text = "0"
            .lblReliabilityRecordsStatus.Text = "Populating..."

            ' The preferences spinner value is a Decimal. Convert.ToInt32 rounds it to the nearest
            ' whole number, and halves go to the even one.
            NumberOfDaysInt = Convert.ToInt32(frmpreferences.nudNumberOfDaysReliabilityRecords.Value)

            ' Subtracting the days and then passing through the short date string drops the time
            ' of day. With 7 days and a run at 10:30, the cutoff is midnight seven days back, a
            ' little more than seven full days. With 0 days, it is midnight today.
            dtmDateSet = dtmCurrentDate.AddDays(-NumberOfDaysInt)
            dtmDateSet = dtmDateSet.ToShortDateString
            ' The cutoff goes in WMI's own datetime form, which no culture changes.
            strQuery = "SELECT * FROM Win32_ReliabilityRecords Where TimeGenerated >= '" & System.Management.ManagementDateTimeConverter.ToDmtfDateTime(dtmDateSet) & "'"

            ' The query uses >=, so records stamped exactly at the cutoff are included.
            ManagementInfoToListView(strQuery, .lstReliabilityRecords, True, 200, 2000, blnReliabilityRecordsCancelFlag, .lblReliabilityRecordsCount)

            ResizeListViewColumns(.lstReliabilityRecords, ColumnHeaderAutoResizeStyle.HeaderSize)

            ' As in the printer routines, this is the number of groups, turned into text
            ' implicitly.
            .lblReliabilityRecordsCount.Text = .lstReliabilityRecords.Groups.Count

            If ToLog = True Then
                strProgress = ""
                Dim LastRecordGroup As String = ""

                For IndexCount As Integer = 0 To .lstReliabilityRecords.Items.Count - 1 Step 1
                    If LastRecordGroup <> .lstReliabilityRecords.Items(IndexCount).Group.ToString Then
                        LastRecordGroup = .lstReliabilityRecords.Items(IndexCount).Group.ToString
                        strProgress = strProgress & vbNewLine & "-----" & LastRecordGroup & "-----" & vbNewLine
                    End If
                    strProgress = strProgress & .lstReliabilityRecords.Items(IndexCount).Text & ": " & .lstReliabilityRecords.Items(IndexCount).SubItems(1).Text & vbNewLine
                    System.Windows.Forms.Application.DoEvents()
                Next

                WriteLogBlankLine()
                WriteLogSectionHeader("Reliability Records Information")
                WriteLogDivider()
                WriteToLog(strProgress, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End of Reliability Records Information")
                WriteLogBlankLine()
            End If

        End With

GetReliabilityRecordsInformationToLog_Exit:
        ' Runs on both the normal and the error path, so Populate can be used again.
        Windows_Environment_Assessment_Standard.lblReliabilityRecordsStatus.Text = ""
        Windows_Environment_Assessment_Standard.btnCancelReliabilityRecords.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulateReliabilityRecords.Enabled = True
        blnReliabilityRecordsCancelFlag = False
        Exit Sub

GetReliabilityRecordsInformationToLog_Error:

        WriteToErrorLogFile("Reliability Records Information", ErrorNumber:=ERROR_NUMBER_AND_DESCRIPTION)

        Resume GetReliabilityRecordsInformationToLog_Exit

    End Sub

End Module
