Imports System.ComponentModel
Imports System.Management
Imports System.Math
Imports Microsoft.Win32

Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a grouped ListView into grid rows. Each distinct item text becomes a column and each
    ''' group becomes one row, filled from the items' second column. For example, a group with
    ''' "Name"/"Disk0" and "Size"/"500" becomes the row {Disk0, 500, item number} under Name, Size,
    ''' Item #.
    ''' </summary>
    Private Sub CopyInformationIntoDataGrid(listViewSource As ListView, DataGridDestination As DataGridView)
        'Declaration and formatting
        'NOTE: DO NOT REDIM DESTINATION ARRAY OR CHANGE DATA GRID TAB SELECTION OR CLEAR ROWS DURING THE PROCESS
        '      - Additionally, only add rows at the end (preventing sorting during process); resort after process complete
        Dim ITEM_CATEGORY_COMPARE As String = ""
        Dim ITEM_COMPARE As String = ""
        Dim ITEM_DATA As String = ""

        Dim Counter As Integer
        Dim ItemsOnRow() As String

        ' FieldValues has 101 slots (0 to 100), so the ListView may hold at most 100 distinct
        ' titles plus the Item # column. More would index past the array.
        Dim FieldValues(100) As String

        ' Rows and columns are cleared, so a grid filled again holds one set of columns.
        DataGridDestination.Rows.Clear()
        DataGridDestination.Columns.Clear()
        ' Layout stays suspended until ResumeLayout below, so the grid is not laid out again for
        ' every added row.
        DataGridDestination.SuspendLayout()
        ' Column auto-sizing is set to None while rows go in and to AllCells once they are all
        ' added.
        ResizeDataGridViewColumns(DataGridDestination, DataGridViewAutoSizeColumnMode.None)
        'Prevent resizing or sorting during the process (WHILE ADDING ROWS)
        DataGridDestination.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        'Initialize the row fields defined on the data grid (and prevent resorting)
        Dim FieldsToAdd() As String

        'Counters and positions
        FieldsToAdd = {}
        'Read unique titles, establish columns and fields to input data row by row per category in the ListView
        For Counter = 0 To listViewSource.Items.Count - 1
            ITEM_COMPARE = Trim(listViewSource.Items(Counter).Text)
            Dim FieldFound As Boolean = False
            For Counter1 = 0 To FieldsToAdd.Count - 1
                ' Titles are compared after trimming and ignoring case, so "Name" and "name " make
                ' one column, headed by the first spelling met.
                If UCase(FieldsToAdd(Counter1)) = UCase(ITEM_COMPARE) Then FieldFound = True
            Next Counter1
            If FieldFound = False Then FieldsToAdd = FieldsToAdd.Concat({ITEM_COMPARE}).ToArray
        Next Counter
        ' Item # is always the last column, after every title taken from the ListView.
        FieldsToAdd = FieldsToAdd.Concat({"Item #"}).ToArray
        For Counter = 0 To FieldsToAdd.Length - 1
            DataGridDestination.Columns.Add(FieldsToAdd(Counter), FieldsToAdd(Counter))
        Next Counter
        'Track where the row changes
        Dim ConfirmedNewRow As Boolean
        ItemsOnRow = {}
        For Counter = 0 To listViewSource.Items.Count - 1
            ' A row ends when the item's Group object changes, so items of one group must be
            ' adjacent in the ListView. A group split by another group yields two rows. Every item
            ' needs a Group, since calling GetHashCode on Nothing fails.
            If ITEM_CATEGORY_COMPARE <> listViewSource.Items(Counter).Group.GetHashCode.ToString Then
                ITEM_CATEGORY_COMPARE = listViewSource.Items(Counter).Group.GetHashCode.ToString
                ConfirmedNewRow = True
            Else
                ConfirmedNewRow = False
            End If
            ' The first item always passes here because the compare value starts empty and a hash
            ' string never is. Its flush adds nothing, as FieldValues is still all empty.
            If ConfirmedNewRow = True Then
                'Only add the row when at least one of its fields holds data
                Dim RowHasData As Boolean = False
                'CREATE the EXISTING ROW
                For Counter1 = 0 To FieldsToAdd.Count - 1
                    ' FieldValues is indexed like FieldsToAdd, so slot N fills column N of the new
                    ' row.
                    ItemsOnRow = ItemsOnRow.Concat({FieldValues(Counter1)}).ToArray
                    If FieldValues(Counter1) = "" Then

                    Else
                        RowHasData = True
                    End If
                Next Counter1
                'ADD the EXISTING ROW
                If ItemsOnRow.Count > 0 And RowHasData = True Then
                    ' Since the Item # slot is set for every item read, this test holds back only
                    ' the empty flush made when the very first item arrives.
                    DataGridDestination.Rows.Add(ItemsOnRow)
                End If
                'CLEAR the ROW for the NEWEST ITEM
                ItemsOnRow = {}
                'CLEAR the ROW FIELDS for the NEWEST ITEM creation
                Array.Clear(FieldValues, 0, FieldValues.Length)
                RowHasData = False
            End If
            ITEM_COMPARE = listViewSource.Items(Counter).Text
            ' Each item must have at least one subitem, because the value is read from the second
            ' ListView column.
            ITEM_DATA = listViewSource.Items(Counter).SubItems.Item(1).Text
            'Load up the field names on the row if they exist on the row currently being created
            For Counter1 = 0 To FieldsToAdd.Count - 1
                ' Matched as the columns were made, trimmed and ignoring case. If a title repeats
                ' within one group, the later value replaces the earlier one.
                If UCase(FieldsToAdd(Counter1)) = UCase(Trim(ITEM_COMPARE)) Then FieldValues(Counter1) = ITEM_DATA
            Next Counter1
            ' The last slot always holds the Item # value, one more than the grid's RowCount when
            ' the item is read. For example, with RowCount at 3 the row being built gets "4".
            ' Because this slot is filled for every item, no group that has items ever counts as
            ' blank.
            FieldValues(FieldsToAdd.Count - 1) = (DataGridDestination.RowCount + 1).ToString
        Next Counter
        'Handle last line
        For Counter = 0 To FieldsToAdd.Count - 1
            ItemsOnRow = ItemsOnRow.Concat({FieldValues(Counter)}).ToArray
        Next Counter
        ' The last group never meets a following group change, so its row is added here, after the
        ' loop; an empty list has no group and adds none.
        If listViewSource.Items.Count > 0 Then DataGridDestination.Rows.Add(ItemsOnRow)
        'Show the created data grid
        DataGridDestination.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
        ResizeDataGridViewColumns(DataGridDestination, DataGridViewAutoSizeColumnMode.AllCells)
        DataGridDestination.ResumeLayout()

        ' Lets the form repaint the filled grid before the caller continues.
        Application.DoEvents()

        Exit Sub
        Resume Next
    End Sub
    ''' <summary>
    ''' Removes the dta page from each inner tab control and hides Button1, whose click shows the
    ''' column order of the selected grid.
    ''' </summary>
    Private Sub HideDevelopmentItems()
        tabctlAudioDevices.TabPages.Remove(tabctlAudioDevicesdta)
        tabctlCDDVDInformation.TabPages.Remove(tabctlCDDVDInformationdta)
        tabctlCPUInformation.TabPages.Remove(tabctlCPUInformationdta)
        tabctlDriversMicrosoft.TabPages.Remove(tabctlDriversMicrosoftdta)
        tabctlDriversOEM.TabPages.Remove(tabctlDriversOEMdta)
        tabctlEnvironmentalVariablesSystem.TabPages.Remove(tabctlEnvironmentalVariablesSystemdta)
        tabctlEnvironmentalVariablesUser.TabPages.Remove(tabctlEnvironmentalVariablesUserdta)
        tabctlEventErrorLogs.TabPages.Remove(tabctlEventErrorLogsdta)
        tabctlFileAssociations.TabPages.Remove(tabctlFileAssociationsdta)
        tabctlInstalledApplications.TabPages.Remove(tabctlInstalledApplicationsdta)
        tabctlIPV4NetworkTables.TabPages.Remove(tabctlIPV4NetworkTablesdta)
        tabctlMemoryPhysical.TabPages.Remove(tabctlMemoryPhysicaldta)
        tabctlMultimediaCodecsInformation.TabPages.Remove(tabctlMultimediaCodecsInformationdta)
        tabctlNetworkAdapters.TabPages.Remove(tabctlNetworkAdaptersdta)
        tabctlPrinterDrivers.TabPages.Remove(tabctlPrinterDriversdta)
        tabctlPrinterInformation.TabPages.Remove(tabctlPrinterInformationdta)
        tabctlPrinterShares.TabPages.Remove(tabctlPrinterSharesdta)
        tabctlPrintJobsInformation.TabPages.Remove(tabctlPrintJobsInformationdta)
        tabctlReliabilityRecords.TabPages.Remove(tabctlReliabilityRecordsdta)
        tabctlRunningProcesses.TabPages.Remove(tabctlRunningProcessesdta)
        tabctlServicesInformation.TabPages.Remove(tabctlServicesInformationdta)
        tabctlSpecialFolders.TabPages.Remove(tabctlSpecialFoldersdta)
        tabctlStartupCommands.TabPages.Remove(tabStartupCommandsdta)
        tabctlStorageInformation.TabPages.Remove(tabctlStorageInformationdta)
        tabctlStorageLogicalToPhysicalMapping.TabPages.Remove(tabctlStorageLogicalToPhysicalMappingdta)
        tabctlStoragePhysicalInformation.TabPages.Remove(tabctlStoragePhysicalInformationdta)
        tabctlStorageShares.TabPages.Remove(tabctlStorageSharesdta)
        tabctlUSBControllerInformation.TabPages.Remove(tabctlUSBControllerInformationdta)
        tabctlUSBHubInformation.TabPages.Remove(tabctlUSBHubInformationdta)
        tabctlVideoInformation.TabPages.Remove(tabctlVideoInformationdta)
        Button1.Visible = False
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Builds Visual Basic statements that turn off AutoGenerateColumns and restore each column's
    ''' current DisplayIndex, then shows the text in frmResult.
    ''' </summary>
    Public Sub ShowColumnData(DataGridViewShowing As DataGridView)
        Dim Result As String = DataGridViewShowing.Name & ".AutoGenerateColumns = False" & vbCrLf
        For Each DataGridViewShowingColumn As DataGridViewColumn In DataGridViewShowing.Columns
            ' Chr(34) wraps the column name in double quotes. For example, a column "Name" at
            ' position 2 of dtaCPUInformation gives dtaCPUInformation.columns("Name").DisplayIndex
            ' = 2.
            Result = Result & DataGridViewShowing.Name & ".columns(" & Chr(34) & DataGridViewShowingColumn.Name & Chr(34) & ").DisplayIndex = " & DataGridViewShowingColumn.DisplayIndex & vbCrLf
        Next DataGridViewShowingColumn
        frmResult.txtResult.Text = Result
        frmResult.Show()
        frmResult.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim DataGridToLookup As DataGridView = Nothing
        ' The match is by tab Name. A selected tab with no Case leaves DataGridToLookup as
        ' Nothing, and ShowColumnData then fails reading its Name, so every page added to
        ' tabCtlInformation needs a Case here.
        Select Case tabCtlInformation.SelectedTab.Name
            Case tabStartupCommands.Name
                DataGridToLookup = dtaStartupCommands
            Case tabEnvironmentalVariablesSystem.Name
                DataGridToLookup = dtaEnvironmentalVariablesSystem
            Case tabEnvironmentalVariablesUser.Name
                DataGridToLookup = dtaEnvironmentalVariablesUser
            Case tabFileAssociations.Name
                DataGridToLookup = dtaFileAssociations
            Case tabInstalledApplications.Name
                DataGridToLookup = dtaInstalledApplications
            Case tabSpecialFolders.Name
                DataGridToLookup = dtaSpecialFolders
            Case tabRunningProcesses.Name
                DataGridToLookup = dtaRunningProcesses
            Case tabServicesInformation.Name
                DataGridToLookup = dtaServicesInformation
            Case tabAudioDevices.Name
                DataGridToLookup = dtaAudioDevices
            Case tabCDDVDInformation.Name
                DataGridToLookup = dtaCDDVDInformation
            Case tabCPUInformation.Name
                DataGridToLookup = dtaCPUInformation
            Case tabDriversMicrosoft.Name
                DataGridToLookup = dtaDriversMicrosoft
            Case tabDriversOEM.Name
                DataGridToLookup = dtaDriversOEM
            Case tabEventErrorLogs.Name
                DataGridToLookup = dtaEventErrorLogs
            Case tabIPV4NetworkTables.Name
                DataGridToLookup = dtaIPV4NetworkTables
            Case tabMemoryPhysicalInformation.Name
                DataGridToLookup = dtaMemoryPhysical
            Case tabMultimediaCodecsInformation.Name
                DataGridToLookup = dtaMultimediaCodecsInformation
            Case tabNetworkAdapters.Name
                DataGridToLookup = dtaNetworkAdapters
            Case tabPrinterDriversInformation.Name
                DataGridToLookup = dtaPrinterDrivers
            Case tabPrinterInformation.Name
                DataGridToLookup = dtaPrinterInformation
            Case tabPrinterShares.Name
                DataGridToLookup = dtaPrinterShares
            Case tabPrintJobsInformation.Name
                DataGridToLookup = dtaPrintJobsInformation
            Case tabReliabilityRecords.Name
                DataGridToLookup = dtaReliabilityRecords
            Case tabStorageInformation.Name
                DataGridToLookup = dtaStorageInformation
            Case tabStorageLogicalToPhysicalMapping.Name
                DataGridToLookup = dtaStorageLogicalToPhysicalMapping
            Case tabStoragePhysicalInformation.Name
                DataGridToLookup = dtaStoragePhysicalInformation
            Case tabStorageShares.Name
                DataGridToLookup = dtaStorageShares
            Case tabUSBControllerInformation.Name
                DataGridToLookup = dtaUSBControllerInformation
            Case tabUSBHubInformation.Name
                DataGridToLookup = dtaUSBHubInformation
            Case tabVideoInformation.Name
                DataGridToLookup = dtaVideoInformation
        End Select
        ShowColumnData(DataGridToLookup)
    End Sub
    ''' <summary>
    ''' Lets the user drag columns on every grid so a new order can be arranged and then read back
    ''' through Button1.
    ''' </summary>
    Public Sub UnlockDataGridColumnReOrder()
        dtaAudioDevices.AllowUserToOrderColumns = True
        dtaCDDVDInformation.AllowUserToOrderColumns = True
        dtaCPUInformation.AllowUserToOrderColumns = True
        dtaDriversMicrosoft.AllowUserToOrderColumns = True
        dtaDriversOEM.AllowUserToOrderColumns = True
        dtaEnvironmentalVariablesSystem.AllowUserToOrderColumns = True
        dtaEnvironmentalVariablesUser.AllowUserToOrderColumns = True
        dtaEventErrorLogs.AllowUserToOrderColumns = True
        dtaFileAssociations.AllowUserToOrderColumns = True
        dtaInstalledApplications.AllowUserToOrderColumns = True
        dtaIPV4NetworkTables.AllowUserToOrderColumns = True
        dtaMemoryPhysical.AllowUserToOrderColumns = True
        dtaMultimediaCodecsInformation.AllowUserToOrderColumns = True
        dtaNetworkAdapters.AllowUserToOrderColumns = True
        dtaPrinterDrivers.AllowUserToOrderColumns = True
        dtaPrinterInformation.AllowUserToOrderColumns = True
        dtaPrinterShares.AllowUserToOrderColumns = True
        dtaPrintJobsInformation.AllowUserToOrderColumns = True
        dtaReliabilityRecords.AllowUserToOrderColumns = True
        dtaRunningProcesses.AllowUserToOrderColumns = True
        dtaServicesInformation.AllowUserToOrderColumns = True
        dtaSpecialFolders.AllowUserToOrderColumns = True
        dtaStartupCommands.AllowUserToOrderColumns = True
        dtaStorageInformation.AllowUserToOrderColumns = True
        dtaStorageLogicalToPhysicalMapping.AllowUserToOrderColumns = True
        dtaStoragePhysicalInformation.AllowUserToOrderColumns = True
        dtaStorageShares.AllowUserToOrderColumns = True
        dtaUSBControllerInformation.AllowUserToOrderColumns = True
        dtaUSBHubInformation.AllowUserToOrderColumns = True
        dtaVideoInformation.AllowUserToOrderColumns = True
    End Sub
End Class
