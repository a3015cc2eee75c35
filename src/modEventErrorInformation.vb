Imports System.Management

Module modEventErrorInformation

    ''' <summary>
    ''' Fills the event log list with entries newer than the preferred number of days, filtered by
    ''' the checked event types. Entries are also logged when ToLog is True.
    ''' </summary>
    Public Sub GetEventErrorInformationToLog(ToLog As Boolean)

        On Error GoTo ErrorHandler

        Dim datSqlDateTime As DateTime
        Dim intNumberOfDays As Integer
        Dim dtmDateTime As DateTime = Now

        Dim strSqlWhereEventType = ""
        Dim sql As String

        'Set the Refresh Flags to cancel the population of the information
        blnEventErrorLogsCancelFlag = False

        With Windows_Environment_Assessment_Standard

            .btnCancelEventErrorLogs.Enabled = True
            .btnPopulateEventErrorLogs.Enabled = False
            .lblEventErrorLogsCount.Text = "0"
            .lblEventErrorLogsStatus.Text = "Populating..."

        End With

        ' CInt rounds the up-down value to a whole number of days.
        intNumberOfDays = CInt(frmpreferences.nudNumberOfDaysEventErrorlogs.Value)

        ' Example: 7 days at 10:00 on the 10th gives a cutoff of 10:00 on the 3rd. 0 days leaves
        ' the cutoff at the current moment.
        datSqlDateTime = dtmDateTime.AddDays(-intNumberOfDays)

        ' In Win32_NTLogEvent, EventType 1, 2 and 3 are Error, Warning and Information. Checked
        ' types are joined with OR, so Errors plus Information gives "EventType=1 OR EventType=3".
        If frmpreferences.chkEvenLogsErrors.Checked = True Then
            strSqlWhereEventType = "EventType=1"
        End If
        If frmpreferences.chkEvenLogsWarnings.Checked = True Then
            If strSqlWhereEventType = "" Then
                strSqlWhereEventType = "EventType=2"
            Else
                strSqlWhereEventType = strSqlWhereEventType & " OR EventType=2"
            End If
        End If
        If frmpreferences.chkEvenLogsInformation.Checked = True Then
            If strSqlWhereEventType = "" Then
                strSqlWhereEventType = "EventType=3"
            Else
                strSqlWhereEventType = strSqlWhereEventType & " OR EventType=3"
            End If
        End If

        ' The cutoff goes in WMI's own datetime form, which no culture changes.
        sql = "Select * from Win32_NTLogEvent WHERE TimeWritten >= '" & ManagementDateTimeConverter.ToDmtfDateTime(datSqlDateTime) & "'"

        ' With no box checked there is no type clause, so events of every type within the period
        ' are listed. The types are bracketed, so the period holds for each of them.
        If strSqlWhereEventType <> "" Then
            sql += " AND (" & strSqlWhereEventType & ")"
        End If

        ManagementInfoToListView(sql, Windows_Environment_Assessment_Standard.lstEventErrorLogs, True, 200, 2000, blnEventErrorLogsCancelFlag, Windows_Environment_Assessment_Standard.lblEventErrorLogsCount)

        'Resize the columns to the maximum value of the column width.
        ResizeListViewColumns(Windows_Environment_Assessment_Standard.lstEventErrorLogs, ColumnHeaderAutoResizeStyle.HeaderSize)

        'Set the count lable
        Windows_Environment_Assessment_Standard.lblEventErrorLogsCount.Text = CStr(Windows_Environment_Assessment_Standard.lstEventErrorLogs.Groups.Count)

        If ToLog = True Then

            Dim LogInformation = ""
            Dim lastGroup As String = ""

            For i As Integer = 0 To Windows_Environment_Assessment_Standard.lstEventErrorLogs.Items.Count - 1

                ' Same group-change header rule as the other sections: rows must stay in group
                ' order.
                If lastGroup <> Windows_Environment_Assessment_Standard.lstEventErrorLogs.Items(i).Group.ToString Then

                    lastGroup = Windows_Environment_Assessment_Standard.lstEventErrorLogs.Items(i).Group.ToString
                    LogInformation += vbCrLf & "-----" & lastGroup & "-----" & vbCrLf

                End If
                LogInformation += Windows_Environment_Assessment_Standard.lstEventErrorLogs.Items(i).Text & ": " & Windows_Environment_Assessment_Standard.lstEventErrorLogs.Items(i).SubItems(1).Text & vbCrLf

                Application.DoEvents()

            Next i

            WriteLogBlankLine()
            WriteLogSectionHeader("Event Error Information")
            WriteLogDivider()
            WriteToLog(LogInformation, "")
            WriteLogBlankLine()
            WriteLogSectionHeader("End of Event Error Information")
            WriteLogBlankLine()

        End If

        Windows_Environment_Assessment_Standard.lblEventErrorLogsStatus.Text = ""

        Windows_Environment_Assessment_Standard.btnCancelEventErrorLogs.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulateEventErrorLogs.Enabled = True

        'Set the Refresh Flags to false so the population can occur again.
        blnEventErrorLogsCancelFlag = False

        Exit Sub 'Done with subroutine GetEventErrorInformationToLog

        'Subroutine Specific Error Handler
ErrorHandler:

        Resume Next

    End Sub

End Module
