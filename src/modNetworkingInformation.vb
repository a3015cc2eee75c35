' Fills the IPv4 route table and network adapter configuration list views from WMI classes, and
' can copy their contents into the log. Each routine follows the same order: clear its cancel
' flag, swap the populate and cancel buttons, and hand the WMI class name, list view, column
' widths, flag and count label to ManagementInfoToListView. It then resizes the columns and shows
' the group count. With ToLog set, the list view items are turned into text, with a new group
' header whenever an item's group differs from the previous one, and written in one WriteToLog
' call between section headers.
Option Explicit On
Imports System.Management

Module modNetworkingInformation
    Public Sub GetIP4RouteTableToLog(ByVal ToLog As Boolean)
        ' A failing statement is skipped and the routine carries on, so the status text and
        ' buttons are still restored after an error.
        On Error GoTo ErrHandler
        blnIPV4NetworkTablesCancelFlag = False


        With Windows_Environment_Assessment_Standard


            .btnCancelIPV4NetworkTables.Enabled = True
            .btnPopulateIPV4NetworkTables.Enabled = False
            .lblIPV4NetworkTablesCount.Text = "0"


            .lblIPV4NetworkTablesStatus.Text = "Populating..."

            ' The cancel flag was cleared just before this call, so population starts uncancelled.
            ManagementInfoToListView("Win32_IP4RouteTable", .lstIPV4NetworkTables, True, 200, 2000, blnIPV4NetworkTablesCancelFlag, .lblIPV4NetworkTablesCount)
            ResizeListViewColumns(.lstIPV4NetworkTables, ColumnHeaderAutoResizeStyle.HeaderSize)

            .lblIPV4NetworkTablesCount.Text = .lstIPV4NetworkTables.Groups.Count

            If ToLog = True Then
                Dim strText As String = ""
                Dim strGroup As String = ""
                Dim intIndex As Integer

                For intIndex = 0 To .lstIPV4NetworkTables.Items.Count - 1
                    ' Items are read in order and a header is written only when the group changes,
                    ' so the text assumes each group's items are adjacent. For rows A and B in
                    ' group X and row C in group Y, the text is -----X-----, A, B, -----Y-----, C.
                    If strGroup <> .lstIPV4NetworkTables.Items(intIndex).Group.ToString Then
                        strGroup = .lstIPV4NetworkTables.Items(intIndex).Group.ToString
                        strText = strText & vbNewLine & "-----" & strGroup & "-----" & vbNewLine
                    End If

                    ' Each row becomes "label: value" from its first subitem, so every item needs
                    ' at least two subitems.
                    strText = strText & .lstIPV4NetworkTables.Items(intIndex).Text & ": " & .lstIPV4NetworkTables.Items(intIndex).SubItems(1).Text & vbNewLine

                    Application.DoEvents()


                Next


                WriteLogBlankLine()
                WriteLogSectionHeader("Network IP V4 Route Table")
                WriteLogDivider()
                WriteToLog(strText, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End of Network IP V4 Route Table")
                WriteLogBlankLine()

            End If

            .lblIPV4NetworkTablesStatus.Text = ""
            .btnCancelIPV4NetworkTables.Enabled = False
            .btnPopulateIPV4NetworkTables.Enabled = True


        End With
        ' Reset after the run so a cancel does not carry into the next call.
        blnIPV4NetworkTablesCancelFlag = False
        Exit Sub
ErrHandler:
        Resume Next
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the route table routine for Win32_NetworkAdapterConfiguration,
    ''' with its own buttons, labels and cancel flag.
    ''' </summary>
    Public Sub GetNetworkAdapterConfigurationToLog(ByVal ToLog As Boolean)
        On Error GoTo ErrHandler
        blnNetworkAdaptersCancelFlag = False


        With Windows_Environment_Assessment_Standard


            .btnCancelNetworkAdapters.Enabled = True
            .btnPopulateNetworkAdapters.Enabled = False
            .lblNetworkAdaptersCount.Text = "0"


            .lblNetworkAdaptersStatus.Text = "Populating..."

            ManagementInfoToListView("Win32_NetworkAdapterConfiguration", .lstNetworkAdapters, True, 200, 2000, blnNetworkAdaptersCancelFlag, .lblNetworkAdaptersCount)
            ResizeListViewColumns(.lstNetworkAdapters, ColumnHeaderAutoResizeStyle.HeaderSize)

            .lblNetworkAdaptersCount.Text = .lstNetworkAdapters.Groups.Count

            If ToLog Then
                Dim strText As String = ""
                Dim strGroup As String = ""
                Dim intIndex As Integer

                For intIndex = 0 To .lstNetworkAdapters.Items.Count - 1
                    If strGroup <> .lstNetworkAdapters.Items(intIndex).Group.ToString Then
                        strGroup = .lstNetworkAdapters.Items(intIndex).Group.ToString
                        strText = strText & vbNewLine & "-----" & strGroup & "-----" & vbNewLine
                    End If

                    strText = strText & .lstNetworkAdapters.Items(intIndex).Text & ": " & .lstNetworkAdapters.Items(intIndex).SubItems(1).Text & vbNewLine

                    Application.DoEvents()


                Next


                WriteLogBlankLine()
                WriteLogSectionHeader("Network Adapter Configuration")
                WriteLogDivider()
                WriteToLog(strText, "")
                WriteLogBlankLine()
                WriteLogSectionHeader("End of Network Adapter Configuration")
                WriteLogBlankLine()

            End If

            .lblNetworkAdaptersStatus.Text = ""
            .btnCancelNetworkAdapters.Enabled = False
            .btnPopulateNetworkAdapters.Enabled = True


        End With
        blnNetworkAdaptersCancelFlag = False
        Exit Sub
ErrHandler:
        Resume Next
    End Sub
End Module
