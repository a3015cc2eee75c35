' Fills two list views with Windows environment variables from WMI's Win32_Environment class, one
' for machine-wide variables and one for per-user ones, and can copy each into the log. Each
' routine first clears its cancel flag and swaps the Populate and Cancel buttons. It then passes a
' WQL query to ManagementInfoToListView and resizes the columns. Next it sets the count label to
' the number of groups in the list. If logging is requested, it writes the rows back out grouped
' by header. It ends by restoring the buttons and clearing the flag so the list can be filled
' again.
Imports System.Management

Module modEnvironmentalVariablesInformation

    Public Sub GetEnvironmentVariablesInformationSystem(ToLog As Boolean)

        ' On any error, ErrorHandler resumes at the next statement, so the later steps, including
        ' re-enabling Populate, still run.
        On Error GoTo ErrorHandler

        'Set the Refresh Flags to cancel the population of the information
        blnEnvironmentalVariablesSystemCancelFlag = False

        ' Populate is disabled and Cancel enabled for the length of the fill, and the count is
        ' reset to 0 so a stale total from an earlier run is not shown.
        With Windows_Environment_Assessment_Standard

            .btnCancelEnvironmentalVariablesSystem.Enabled = True
            .btnPopulateEnvironmentalVariablesSystem.Enabled = False
            .lblEnvironmentalVariablesSystemCount.Text = "0"
            .lblEnvironmentalVariablesSystemStatus.Text = "Populating..."

        End With

        ' SystemVariable = true selects machine-wide variables; the user routine passes
        ' SystemVariable = false with otherwise identical arguments.
        ManagementInfoToListView("SELECT * FROM Win32_Environment WHERE SystemVariable = true", Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesSystem, True, 200, 2000, blnEnvironmentalVariablesSystemCancelFlag, Windows_Environment_Assessment_Standard.lblEnvironmentalVariablesSystemCount)

        'Resize the columns to the maximum value of the column width.
        ResizeListViewColumns(Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesSystem, ColumnHeaderAutoResizeStyle.HeaderSize)

        'Set the count lable
        Windows_Environment_Assessment_Standard.lblEnvironmentalVariablesSystemCount.Text = CStr(Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesSystem.Groups.Count)

        ' Logging runs only after the list is filled and counted, and it reads the rows back from
        ' the list view.
        If ToLog = True Then

            Dim LogInformation = ""
            Dim lastGroup As String = ""

            For i As Integer = 0 To Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesSystem.Items.Count - 1

                ' lastGroup starts empty, so the first item writes a header unless its header text
                ' is itself empty; after that a header is added only where the group changes, e.g.
                ' groups X, X, Y give headers X and Y.
                If lastGroup <> Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesSystem.Items(i).Group.ToString Then

                    lastGroup = Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesSystem.Items(i).Group.ToString
                    LogInformation += vbCrLf & "-----" & lastGroup & "-----" & vbCrLf

                End If
                ' SubItems(1) is the row's second column, so each line reads "Name: Value".
                LogInformation += Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesSystem.Items(i).Text & ": " & Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesSystem.Items(i).SubItems(1).Text & vbCrLf

                ' Pumps pending window messages so the form keeps repainting while a long list is
                ' copied.
                Application.DoEvents()

            Next i

            ' Blank line, opening header, divider, rows, closing header and blank line frame the
            ' block in the log.
            WriteLogBlankLine()
            WriteLogSectionHeader("Windows Environment Variables - System")
            WriteLogDivider()
            WriteToLog(LogInformation, "")
            WriteLogBlankLine()
            WriteLogSectionHeader("End Windows Environment Variables - System")
            WriteLogBlankLine()

        End If

        ' Status cleared and buttons swapped back; these steps still run after an error because of
        ' Resume Next.
        Windows_Environment_Assessment_Standard.lblEnvironmentalVariablesSystemStatus.Text = ""

        Windows_Environment_Assessment_Standard.btnCancelEnvironmentalVariablesSystem.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulateEnvironmentalVariablesSystem.Enabled = True

        'Set the Refresh Flags to false so the population can occur again.
        blnEnvironmentalVariablesSystemCancelFlag = False

        Exit Sub 'Done with subroutine GetEnvironmentVariablesInformationSystem

        'Subroutine Specific Error Handler
ErrorHandler:

        Resume Next

    End Sub
    ''' <summary>
    ''' Same sequence as the system routine, but for per-user variables, with its own list view,
    ''' labels, buttons, cancel flag and log headings.
    ''' </summary>
    Public Sub GetEnvironmentVariablesInformationUser(ToLog As Boolean)

        On Error GoTo ErrorHandler

        'Set the Refresh Flags to cancel the population of the information
        blnEnvironmentalVariablesUserCancelFlag = False

        With Windows_Environment_Assessment_Standard

            .btnCancelEnvironmentalVariablesUser.Enabled = True
            .btnPopulateEnvironmentalVariablesUser.Enabled = False
            .lblEnvironmentalVariablesUserCount.Text = "0"
            .lblEnvironmentalVariablesUserStatus.Text = "Populating..."

        End With

        ' SystemVariable = false returns the variables that are not machine-wide, the complement
        ' of the system query.
        ManagementInfoToListView("SELECT * FROM Win32_Environment WHERE SystemVariable = false", Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesUser, True, 200, 2000, blnEnvironmentalVariablesUserCancelFlag, Windows_Environment_Assessment_Standard.lblEnvironmentalVariablesUserCount)

        'Resize the columns to the maximum value of the column width.
        ResizeListViewColumns(Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesUser, ColumnHeaderAutoResizeStyle.HeaderSize)

        'Set the count lable
        Windows_Environment_Assessment_Standard.lblEnvironmentalVariablesUserCount.Text = CStr(Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesUser.Groups.Count)

        ' As in the system routine, the log copy is taken from the finished list view.
        If ToLog = True Then

            Dim LogInformation = ""
            Dim lastGroup As String = ""

            For i As Integer = 0 To Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesUser.Items.Count - 1

                If lastGroup <> Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesUser.Items(i).Group.ToString Then

                    lastGroup = Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesUser.Items(i).Group.ToString
                    LogInformation += vbCrLf & "-----" & lastGroup & "-----" & vbCrLf

                End If
                LogInformation += Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesUser.Items(i).Text & ": " & Windows_Environment_Assessment_Standard.lstEnvironmentalVariablesUser.Items(i).SubItems(1).Text & vbCrLf

                ' Keeps the window responsive while the log text is built.
                Application.DoEvents()

            Next i

            WriteLogBlankLine()
            WriteLogSectionHeader("Windows Environment Variables - User")
            WriteLogDivider()
            WriteToLog(LogInformation, "")
            WriteLogBlankLine()
            WriteLogSectionHeader("End Windows Environment Variables - User")
            WriteLogBlankLine()

        End If

        Windows_Environment_Assessment_Standard.lblEnvironmentalVariablesUserStatus.Text = ""

        Windows_Environment_Assessment_Standard.btnCancelEnvironmentalVariablesUser.Enabled = False
        Windows_Environment_Assessment_Standard.btnPopulateEnvironmentalVariablesUser.Enabled = True

        'Set the Refresh Flags to false so the population can occur again.
        blnEnvironmentalVariablesUserCancelFlag = False

        Exit Sub 'Done with subroutine GetEnvironmentVariablesInformationUser

        'Subroutine Specific Error Handler
ErrorHandler:

        Resume Next

    End Sub

End Module
