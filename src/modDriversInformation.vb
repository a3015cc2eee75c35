' Fills the OEM and in-box driver list views from WMI's Win32_PnPSignedDriver class and, when
' asked, copies what was listed into the log. Both routines run the same steps in the same order.
' They clear their cancel flag and lock the Populate button. They pass a WQL query to
' ManagementInfoToListView, resize the columns and show the group count. They then log if
' requested, and finally restore the buttons and clear the flag again. The two queries use
' complementary LIKE tests on InfName, so a driver listed by one routine is not listed by the
' other.
Imports System.Management

Module modDriversInformation

    Public Sub GetDriversOEMToLog(ToLog As Boolean)

        ' Any runtime error jumps to ErrorHandler, whose Resume Next continues at the statement
        ' after the failing one, so a failed step is skipped and the buttons and flag are still
        ' reset at the end.
        On Error GoTo ErrorHandler

        'Set the Refresh Flags to cancel the population of the information
        blnDriversOEMCancelFlag = False

        ' Cancel is enabled and Populate disabled before the query so a second fill of the same
        ' list cannot be started while this one runs; the end of the routine reverses both.
        With Windows_Environment_Assessment_Standard

            .btnCancelDriversOEM.Enabled = True
            .btnPopulateDriversOEM.Enabled = False
            .lblDriversOEMCount.Text = "0"
            .lblDriversOEMStatus.Text = "Populating..."

        End With

        ' WQL LIKE with % matches any InfName that starts with OEM, so this list holds only those
        ' drivers.
        ManagementInfoToListView("select * from Win32_PnPSignedDriver where InfName Like 'OEM%'", Windows_Environment_Assessment_Standard.lstDriversOEM, True, 200, 2000, blnDriversOEMCancelFlag, Windows_Environment_Assessment_Standard.lblDriversOEMCount)

        'Resize the columns to the maximum value of the column width.
        ResizeListViewColumns(Windows_Environment_Assessment_Standard.lstDriversOEM, ColumnHeaderAutoResizeStyle.HeaderSize)

        'Set the count lable
        Windows_Environment_Assessment_Standard.lblDriversOEMCount.Text = CStr(Windows_Environment_Assessment_Standard.lstDriversOEM.Groups.Count)

        ' The log text is rebuilt from the list view rather than queried again, so it holds the
        ' same rows that were displayed.
        If ToLog = True Then

            Dim LogInformation = ""
            Dim lastGroup As String = ""

            For i As Integer = 0 To Windows_Environment_Assessment_Standard.lstDriversOEM.Items.Count - 1

                ' ListViewGroup.ToString returns the group header, and a header line is added only
                ' when it differs from the previous item's: items in groups A, A, B give one
                ' -----A----- line, two rows, then -----B-----.
                If lastGroup <> Windows_Environment_Assessment_Standard.lstDriversOEM.Items(i).Group.ToString Then

                    lastGroup = Windows_Environment_Assessment_Standard.lstDriversOEM.Items(i).Group.ToString
                    LogInformation += vbCrLf & "-----" & lastGroup & "-----" & vbCrLf

                End If
                ' Each row is logged as "first column: second column", one line per list item.
                LogInformation += Windows_Environment_Assessment_Standard.lstDriversOEM.Items(i).Text & ": " & Windows_Environment_Assessment_Standard.lstDriversOEM.Items(i).SubItems(1).Text & vbCrLf

                Application.DoEvents()

            Next i

            ' Opening header, divider, collected rows and closing header are written in this order
            ' so the block stays bracketed in the log.
            WriteLogBlankLine()
            WriteLogSectionHeader("Drivers - 'OEM - Not In the Box' Windows Drivers")
            WriteLogDivider()
            WriteToLog(LogInformation, "")
            WriteLogBlankLine()
            WriteLogSectionHeader("End of Drivers - 'OEM - Not In the Box' Windows Drivers")
            WriteLogBlankLine()

        End If

        Windows_Environment_Assessment_Standard.lblDriversOEMStatus.Text = ""

        Windows_Environment_Assessment_Standard.btnCancelDriversOEM.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulateDriversOEM.Enabled = True


        'Set the Refresh Flags to false so the population can occur again.
        blnDriversOEMCancelFlag = False

        Exit Sub 'Done with subroutine GetDriversOEMToLog

        'Subroutine Specific Error Handler
ErrorHandler:

        Resume Next

    End Sub

    Public Sub GetDriversToLogMicrosoft(ToLog As Boolean)

        On Error GoTo ErrorHandler

        'Set the Refresh Flags to cancel the population of the information
        blnDriversMicrosoftCancelFlag = False

        With Windows_Environment_Assessment_Standard

            .btnCancelDriversMicrosoft.Enabled = True
            .btnPopulateDriversMicrosoft.Enabled = False
            .lblDriversMicrosoftCount.Text = "0"
            .lblDriversMicrosoftStatus.Text = "Populating..."

        End With

        ' Same flow as the OEM routine; only the NOT in the query, the list view, labels, buttons,
        ' flag and log headings differ.
        ManagementInfoToListView("select * from Win32_PnPSignedDriver where NOT InfName Like 'OEM%'", Windows_Environment_Assessment_Standard.lstDriversMicrosoft, True, 200, 2000, blnDriversMicrosoftCancelFlag, Windows_Environment_Assessment_Standard.lblDriversMicrosoftCount)

        'Resize the columns to the maximum value of the column width.
        ResizeListViewColumns(Windows_Environment_Assessment_Standard.lstDriversMicrosoft, ColumnHeaderAutoResizeStyle.HeaderSize)

        'Set the count lable
        Windows_Environment_Assessment_Standard.lblDriversMicrosoftCount.Text = CStr(Windows_Environment_Assessment_Standard.lstDriversMicrosoft.Groups.Count)

        If ToLog = True Then

            Dim LogInformation = ""
            Dim lastGroup As String = ""

            For i As Integer = 0 To Windows_Environment_Assessment_Standard.lstDriversMicrosoft.Items.Count - 1

                If lastGroup <> Windows_Environment_Assessment_Standard.lstDriversMicrosoft.Items(i).Group.ToString Then

                    lastGroup = Windows_Environment_Assessment_Standard.lstDriversMicrosoft.Items(i).Group.ToString
                    LogInformation += vbCrLf & "-----" & lastGroup & "-----" & vbCrLf

                End If
                LogInformation += Windows_Environment_Assessment_Standard.lstDriversMicrosoft.Items(i).Text & ": " & Windows_Environment_Assessment_Standard.lstDriversMicrosoft.Items(i).SubItems(1).Text & vbCrLf

                Application.DoEvents()

            Next i

            WriteLogBlankLine()
            WriteLogSectionHeader("Drivers - 'In the Box' Windows Drivers")
            WriteLogDivider()
            WriteToLog(LogInformation, "")
            WriteLogBlankLine()
            WriteLogSectionHeader("End of Drivers - 'In the Box' Windows Drivers")
            WriteLogBlankLine()

        End If

        Windows_Environment_Assessment_Standard.lblDriversMicrosoftStatus.Text = ""

        Windows_Environment_Assessment_Standard.btnCancelDriversMicrosoft.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulateDriversMicrosoft.Enabled = True

        'Set the Refresh Flags to false so the population can occur again.
        blnDriversMicrosoftCancelFlag = False

        Exit Sub 'Done with subroutine GetDriversToLogMicrosoft

        'Subroutine Specific Error Handler
ErrorHandler:

        Resume Next

    End Sub

End Module
