Partial Public Class Windows_Environment_Assessment_Standard
    Inherits Form

    ''' <summary>
    ''' Collects the IPv4 route table into lstIPV4NetworkTables. When blnDoTabs is set, it also
    ''' copies the list into dtaIPV4NetworkTables in a fixed column order with Caption hidden. The
    ''' clear handler is called directly with Nothing for sender and e, so it must not read either
    ''' argument.
    ''' </summary>
    Private Sub BtnPopulateIPV4NetworkTables_Click(sender As Object, e As EventArgs) Handles btnPopulateIPV4NetworkTables.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoIPV4NetworkTables_Click(Nothing, Nothing)

        ' The log is collected whether or not blnDoTabs is set; only the grid step below depends
        ' on that flag.
        GetIP4RouteTableToLog(False)

        If blnDoTabs Then

            ' With an empty list, the grid stays as the clear call left it, and the copy and all
            ' column lookups are skipped.
            If lstIPV4NetworkTables.Items.Count = 0 Then

                Exit Sub

            End If

            CopyInformationIntoDataGrid(lstIPV4NetworkTables, dtaIPV4NetworkTables)

            ' Turning off automatic generation here does not remove the columns the copy has
            ' already put in the grid, so the name lookups below still find them.
            dtaIPV4NetworkTables.AutoGenerateColumns = False
            'Now that we know we have data rearrange the colum display order for readability.
            dtaIPV4NetworkTables.Columns("Item #").DisplayIndex = 0
            ' Columns(name) matches the exact column name and gives Nothing when no column has it.
            ' Setting DisplayIndex on that result then raises NullReferenceException. Every name
            ' in this block must match, spelling and spacing included, a column present after the
            ' copy above.
            dtaIPV4NetworkTables.Columns("Name").DisplayIndex = 1
            dtaIPV4NetworkTables.Columns("Description").DisplayIndex = 2
            dtaIPV4NetworkTables.Columns("Destination").DisplayIndex = 3
            dtaIPV4NetworkTables.Columns("Mask").DisplayIndex = 4
            dtaIPV4NetworkTables.Columns("Next Hop").DisplayIndex = 5
            dtaIPV4NetworkTables.Columns("Interface Index").DisplayIndex = 6
            dtaIPV4NetworkTables.Columns("Age").DisplayIndex = 7
            dtaIPV4NetworkTables.Columns("Type").DisplayIndex = 8
            dtaIPV4NetworkTables.Columns("Protocol").DisplayIndex = 9
            dtaIPV4NetworkTables.Columns("Metric1").DisplayIndex = 10
            dtaIPV4NetworkTables.Columns("Metric2").DisplayIndex = 11
            dtaIPV4NetworkTables.Columns("Metric3").DisplayIndex = 12
            dtaIPV4NetworkTables.Columns("Metric4").DisplayIndex = 13
            dtaIPV4NetworkTables.Columns("Metric5").DisplayIndex = 14
            dtaIPV4NetworkTables.Columns("Information").DisplayIndex = 15

            ' Caption takes the last index, 16, so this grid needs at least 17 columns. A
            ' DisplayIndex that is negative or not below Columns.Count raises
            ' ArgumentOutOfRangeException.
            dtaIPV4NetworkTables.Columns("Caption").DisplayIndex = 16
            dtaIPV4NetworkTables.Columns("Caption").Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Collects physical memory modules into lstMemoryPhysical and, when blnDoTabs is set, shows
    ''' them in dtaMemoryPhysical with 21 visible columns followed by five hidden ones.
    ''' </summary>
    Private Sub BtnPopulateMemoryPhysical_Click(sender As Object, e As EventArgs) Handles btnPopulateMemoryPhysical.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoMemoryPhysical_Click(Nothing, Nothing)

        GetMemoryPhysicalInformationToLog(False)

        If blnDoTabs Then

            If lstMemoryPhysical.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstMemoryPhysical, dtaMemoryPhysical)

            dtaMemoryPhysical.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaMemoryPhysical.Columns("Item #").DisplayIndex = 0
            dtaMemoryPhysical.Columns("Name").DisplayIndex = 1
            dtaMemoryPhysical.Columns("Description").DisplayIndex = 2
            dtaMemoryPhysical.Columns("Manufacturer").DisplayIndex = 3
            dtaMemoryPhysical.Columns("Device Locator").DisplayIndex = 4
            dtaMemoryPhysical.Columns("Bank Label").DisplayIndex = 5
            dtaMemoryPhysical.Columns("Capacity").DisplayIndex = 6
            dtaMemoryPhysical.Columns("Speed").DisplayIndex = 7
            dtaMemoryPhysical.Columns("Configured Clock Speed").DisplayIndex = 8
            dtaMemoryPhysical.Columns("Part Number").DisplayIndex = 9
            dtaMemoryPhysical.Columns("Serial Number").DisplayIndex = 10
            dtaMemoryPhysical.Columns("Creation Class Name").DisplayIndex = 11
            dtaMemoryPhysical.Columns("Data Width").DisplayIndex = 12
            dtaMemoryPhysical.Columns("SMBIOS Memory Type").DisplayIndex = 13
            dtaMemoryPhysical.Columns("Configured Voltage").DisplayIndex = 14
            dtaMemoryPhysical.Columns("Min Voltage").DisplayIndex = 15
            dtaMemoryPhysical.Columns("Max Voltage").DisplayIndex = 16
            dtaMemoryPhysical.Columns("Interleave Data Depth").DisplayIndex = 17
            dtaMemoryPhysical.Columns("Form Factor").DisplayIndex = 18
            dtaMemoryPhysical.Columns("Interleave Position").DisplayIndex = 19
            dtaMemoryPhysical.Columns("Attributes").DisplayIndex = 20

            'Caption column will always be last, leading to less problems if new methods of collecting information are added in the future.
            dtaMemoryPhysical.Columns("Caption").DisplayIndex = 21
            dtaMemoryPhysical.Columns("Caption").Visible = False

            'Hide extra information since we already display numbers for SMBIOS Memory Type and Form Factor.
            dtaMemoryPhysical.Columns("Memory Type").DisplayIndex = 22
            ' Memory Type, Tag, Total Width and Type Detail are placed at 22 to 25, after the
            ' hidden Caption, and are hidden too. This grid therefore needs at least 26 columns,
            ' and the visible ones end at Attributes, index 20.
            dtaMemoryPhysical.Columns("Memory Type").Visible = False
            dtaMemoryPhysical.Columns("Tag").DisplayIndex = 23
            dtaMemoryPhysical.Columns("Tag").Visible = False
            dtaMemoryPhysical.Columns("Total Width").DisplayIndex = 24
            dtaMemoryPhysical.Columns("Total Width").Visible = False
            dtaMemoryPhysical.Columns("Type Detail").DisplayIndex = 25
            dtaMemoryPhysical.Columns("Type Detail").Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Collects codec information and, when blnDoTabs is set, copies it into
    ''' dtaMultimediaCodecsInformation without reordering or hiding columns.
    ''' </summary>
    Private Sub btnPopulateMultimediaCodecsInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateMultimediaCodecsInformation.Click

        'Clear data grids so the next time they are built fresh data is collected.
        btnClearInfoMultimediaCodecsInformation_Click(Nothing, Nothing)

        GetMultimediaCodecsInformationToLog(False)

        If blnDoTabs Then

            If lstMultimediaCodecsInformation.Items.Count = 0 Then

                Exit Sub

            End If

            ' No column order is applied for codecs. Columns keep the order
            ' CopyInformationIntoDataGrid gives them, and since no name is looked up, this grid
            ' accepts any set of columns.
            CopyInformationIntoDataGrid(lstMultimediaCodecsInformation, dtaMultimediaCodecsInformation)

        End If

    End Sub

    ''' <summary>
    ''' Collects network adapter configuration and, when blnDoTabs is set, shows it in
    ''' dtaNetworkAdapters with every placed column visible.
    ''' </summary>
    Private Sub BtnPopulateNetworkAdapters_Click(sender As Object, e As EventArgs) Handles btnPopulateNetworkAdapters.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoNetworkAdapters_Click(Nothing, Nothing)

        'Acutally get information and put into listbox for later import into data grid.
        GetNetworkAdapterConfigurationToLog(False)

        If blnDoTabs Then

            If lstNetworkAdapters.Items.Count = 0 Then

                Exit Sub

            End If

            'Import Everything into the new table
            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstNetworkAdapters, dtaNetworkAdapters)

            'Now that we know we have data rearrange the colum display order for readability.
            dtaNetworkAdapters.Columns("Item #").DisplayIndex = 0
            ' Caption stays visible here at index 1, unlike the route, memory, process and startup
            ' grids, where it is hidden.
            dtaNetworkAdapters.Columns("Caption").DisplayIndex = 1
            dtaNetworkAdapters.Columns("Description").DisplayIndex = 2
            dtaNetworkAdapters.Columns("Database Path").DisplayIndex = 3
            dtaNetworkAdapters.Columns("DefaultIP Gateway").DisplayIndex = 4
            dtaNetworkAdapters.Columns("DHCP Enabled").DisplayIndex = 5
            dtaNetworkAdapters.Columns("DHCP Lease Expires").DisplayIndex = 6
            dtaNetworkAdapters.Columns("DHCP Lease Obtained").DisplayIndex = 7
            dtaNetworkAdapters.Columns("DHCP Server").DisplayIndex = 8
            dtaNetworkAdapters.Columns("DNS Domain").DisplayIndex = 9
            dtaNetworkAdapters.Columns("DNS Domain Suffix Search Order").DisplayIndex = 10
            dtaNetworkAdapters.Columns("DNS Enabled ForWINS Resolution").DisplayIndex = 11
            dtaNetworkAdapters.Columns("DNS Host Name").DisplayIndex = 12
            dtaNetworkAdapters.Columns("DNS Server Search Order").DisplayIndex = 13
            dtaNetworkAdapters.Columns("DomainDNS Registration Enabled").DisplayIndex = 14
            dtaNetworkAdapters.Columns("FullDNS Registration Enabled").DisplayIndex = 15
            dtaNetworkAdapters.Columns("Gateway Cost Metric").DisplayIndex = 16
            dtaNetworkAdapters.Columns("Index").DisplayIndex = 17
            dtaNetworkAdapters.Columns("Interface Index").DisplayIndex = 18
            dtaNetworkAdapters.Columns("IP Address").DisplayIndex = 19
            dtaNetworkAdapters.Columns("IP Connection Metric").DisplayIndex = 20
            dtaNetworkAdapters.Columns("IP Enabled").DisplayIndex = 21
            dtaNetworkAdapters.Columns("IP Filter Security Enabled").DisplayIndex = 22
            dtaNetworkAdapters.Columns("IP Sec PermitIP Protocols").DisplayIndex = 23
            dtaNetworkAdapters.Columns("IP Sec PermitTCP Ports").DisplayIndex = 24
            dtaNetworkAdapters.Columns("IP Sec PermitUDP Ports").DisplayIndex = 25
            dtaNetworkAdapters.Columns("IP Subnet").DisplayIndex = 26
            dtaNetworkAdapters.Columns("MAC Address").DisplayIndex = 27
            dtaNetworkAdapters.Columns("Service Name").DisplayIndex = 28
            dtaNetworkAdapters.Columns("SettingID").DisplayIndex = 29
            dtaNetworkAdapters.Columns("Tcpip Netbios Options").DisplayIndex = 30
            ' The highest index used is 31, so this grid needs at least 32 columns.
            dtaNetworkAdapters.Columns("WINS EnableLM Hosts Lookup").DisplayIndex = 31

        End If

    End Sub

    ''' <summary>
    ''' Collects printer drivers into lstPrinterDrivers and, when blnDoTabs is set, shows them in
    ''' dtaPrinterDrivers with eleven placed columns, none hidden.
    ''' </summary>
    Private Sub BtnPopulatePrinterDrivers_Click(sender As Object, e As EventArgs) Handles btnPopulatePrinterDrivers.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoPrinterDrivers_Click(Nothing, Nothing)

        'Acutally get information and put into listbox for later import into data grid.
        GetPrinterDriversInformationToLog(False)

        If blnDoTabs Then

            If lstPrinterDrivers.Items.Count = 0 Then

                Exit Sub

            End If

            'Import Everything into the new table
            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstPrinterDrivers, dtaPrinterDrivers)

            dtaPrinterDrivers.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaPrinterDrivers.Columns("Item #").DisplayIndex = 0
            dtaPrinterDrivers.Columns("Name").DisplayIndex = 1
            dtaPrinterDrivers.Columns("Supported Platform").DisplayIndex = 2
            dtaPrinterDrivers.Columns("Creation Class Name").DisplayIndex = 3
            dtaPrinterDrivers.Columns("System Creation Class Name").DisplayIndex = 4
            dtaPrinterDrivers.Columns("Version").DisplayIndex = 5
            dtaPrinterDrivers.Columns("Driver Path").DisplayIndex = 6
            dtaPrinterDrivers.Columns("Data File").DisplayIndex = 7
            dtaPrinterDrivers.Columns("Config File").DisplayIndex = 8
            dtaPrinterDrivers.Columns("Dependent Files").DisplayIndex = 9
            ' Help File takes index 10, so this grid needs at least 11 columns.
            dtaPrinterDrivers.Columns("Help File").DisplayIndex = 10

        End If

    End Sub

    ''' <summary>
    ''' Collects printer information and, when blnDoTabs is set, copies it into
    ''' dtaPrinterInformation in the order the copy produces.
    ''' </summary>
    Private Sub BtnPopulatePrinterInformation_Click(sender As Object, e As EventArgs) Handles btnPopulatePrinterInformation.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoPrinterInformation_Click(Nothing, Nothing)

        GetPrinterInformationToLog(False)

        If blnDoTabs Then

            If lstPrinterInformation.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstPrinterInformation, dtaPrinterInformation)

        End If

    End Sub

    ''' <summary>
    ''' Collects local printer shares and, when blnDoTabs is set, shows them in dtaPrinterShares.
    ''' Caption stays visible here.
    ''' </summary>
    Private Sub BtnPopulatePrinterShares_Click(sender As Object, e As EventArgs) Handles btnPopulatePrinterShares.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoPrinterShares_Click(Nothing, Nothing)

        GetLocalShareInformationPrinter(False)

        If blnDoTabs Then

            If lstPrinterShares.Items.Count = 0 Then

                Exit Sub

            End If

            CopyInformationIntoDataGrid(lstPrinterShares, dtaPrinterShares)

            dtaPrinterShares.AutoGenerateColumns = False

            ' Indexes run 0 to 7 with no gaps or hidden columns, so the grid needs at least eight
            ' columns.
            dtaPrinterShares.Columns("Item #").DisplayIndex = 0
            dtaPrinterShares.Columns("Name").DisplayIndex = 1
            dtaPrinterShares.Columns("Path").DisplayIndex = 2
            dtaPrinterShares.Columns("Description").DisplayIndex = 3
            dtaPrinterShares.Columns("Allow Maximum").DisplayIndex = 4
            dtaPrinterShares.Columns("Status").DisplayIndex = 5
            dtaPrinterShares.Columns("Caption").DisplayIndex = 6
            dtaPrinterShares.Columns("Type").DisplayIndex = 7

        End If

    End Sub

    ''' <summary>
    ''' Collects print jobs and, when blnDoTabs is set, copies them into dtaPrintJobsInformation
    ''' without reordering.
    ''' </summary>
    Private Sub BtnPopulatePrintJobs_Click(sender As Object, e As EventArgs) Handles btnPopulatePrintJobs.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoPrintJobs_Click(Nothing, Nothing)

        ' This call fills lstPrintJobsInformation; the grid is built only from that list and never
        ' queried separately.
        GetPrintJobsInformationToLog(False)

        If blnDoTabs Then

            If lstPrintJobsInformation.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstPrintJobsInformation, dtaPrintJobsInformation)

        End If

    End Sub

    ''' <summary>
    ''' Collects running processes and, when blnDoTabs is set, shows eight columns in
    ''' dtaRunningProcesses and hides the rest. The grid must have at least 42 columns for the
    ''' indexes used.
    ''' </summary>
    Private Sub BtnPopulateProcessesList_Click(sender As Object, e As EventArgs) Handles btnPopulateRunningProcesses.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoProcessesList_Click(Nothing, Nothing)

        'Acutally get information and put into listbox for later import into data grid.
        GetRunningProcessesToLog(False)

        If blnDoTabs Then

            If lstRunningProcesses.Items.Count = 0 Then

                Exit Sub

            End If

            CopyInformationIntoDataGrid(lstRunningProcesses, dtaRunningProcesses)

            dtaRunningProcesses.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaRunningProcesses.Columns("Item #").DisplayIndex = 0
            dtaRunningProcesses.Columns("Name").DisplayIndex = 1
            dtaRunningProcesses.Columns("Process Id").DisplayIndex = 2
            dtaRunningProcesses.Columns("Executable Path").DisplayIndex = 3
            dtaRunningProcesses.Columns("Command Line").DisplayIndex = 4
            dtaRunningProcesses.Columns("Creation Date").DisplayIndex = 5
            dtaRunningProcesses.Columns("Description").DisplayIndex = 6
            dtaRunningProcesses.Columns("CS Name").DisplayIndex = 7

            ' Caption and the two creation class name columns are hidden but still placed at 8 to
            ' 10. The hidden block therefore runs without a break from 8 through 41, after the
            ' visible columns 0 to 7.
            dtaRunningProcesses.Columns("Caption").DisplayIndex = 8
            dtaRunningProcesses.Columns("Caption").Visible = False
            dtaRunningProcesses.Columns("Creation Class Name").DisplayIndex = 9
            dtaRunningProcesses.Columns("Creation Class Name").Visible = False
            dtaRunningProcesses.Columns("CS Creation Class Name").DisplayIndex = 10
            dtaRunningProcesses.Columns("CS Creation Class Name").Visible = False

            'Hide unneeded columns.
            dtaRunningProcesses.Columns("Handle").DisplayIndex = 11
            dtaRunningProcesses.Columns("Handle").Visible = False
            dtaRunningProcesses.Columns("Handle Count").DisplayIndex = 12
            dtaRunningProcesses.Columns("Handle Count").Visible = False
            dtaRunningProcesses.Columns("Kernel Mode Time").DisplayIndex = 13
            dtaRunningProcesses.Columns("Kernel Mode Time").Visible = False
            dtaRunningProcesses.Columns("Maximum Working Set Size").DisplayIndex = 14
            dtaRunningProcesses.Columns("Maximum Working Set Size").Visible = False
            dtaRunningProcesses.Columns("Minimum Working Set Size").DisplayIndex = 15
            dtaRunningProcesses.Columns("Minimum Working Set Size").Visible = False
            dtaRunningProcesses.Columns("OS Creation Class Name").DisplayIndex = 16
            dtaRunningProcesses.Columns("OS Creation Class Name").Visible = False
            dtaRunningProcesses.Columns("OS Name").DisplayIndex = 17
            dtaRunningProcesses.Columns("OS Name").Visible = False
            dtaRunningProcesses.Columns("Other Operation Count").DisplayIndex = 18
            dtaRunningProcesses.Columns("Other Operation Count").Visible = False
            dtaRunningProcesses.Columns("Other Transfer Count").DisplayIndex = 19
            dtaRunningProcesses.Columns("Other Transfer Count").Visible = False
            dtaRunningProcesses.Columns("Page Faults").DisplayIndex = 20
            dtaRunningProcesses.Columns("Page Faults").Visible = False
            dtaRunningProcesses.Columns("Page File Usage").DisplayIndex = 21
            dtaRunningProcesses.Columns("Page File Usage").Visible = False
            dtaRunningProcesses.Columns("Parent Process Id").DisplayIndex = 22
            dtaRunningProcesses.Columns("Parent Process Id").Visible = False
            dtaRunningProcesses.Columns("Peak Page File Usage").DisplayIndex = 23
            dtaRunningProcesses.Columns("Peak Page File Usage").Visible = False
            dtaRunningProcesses.Columns("Peak Virtual Size").DisplayIndex = 24
            dtaRunningProcesses.Columns("Peak Virtual Size").Visible = False
            dtaRunningProcesses.Columns("Peak Working Set Size").DisplayIndex = 25
            dtaRunningProcesses.Columns("Peak Working Set Size").Visible = False
            dtaRunningProcesses.Columns("Priority").DisplayIndex = 26
            dtaRunningProcesses.Columns("Priority").Visible = False
            dtaRunningProcesses.Columns("Private Page Count").DisplayIndex = 27
            dtaRunningProcesses.Columns("Private Page Count").Visible = False
            dtaRunningProcesses.Columns("Quota Non Paged Pool Usage").DisplayIndex = 28
            dtaRunningProcesses.Columns("Quota Non Paged Pool Usage").Visible = False
            dtaRunningProcesses.Columns("Quota Paged Pool Usage").DisplayIndex = 29
            dtaRunningProcesses.Columns("Quota Paged Pool Usage").Visible = False
            dtaRunningProcesses.Columns("Quota Peak Non Paged Pool Usage").DisplayIndex = 30
            dtaRunningProcesses.Columns("Quota Peak Non Paged Pool Usage").Visible = False
            dtaRunningProcesses.Columns("Quota Peak Paged Pool Usage").DisplayIndex = 31
            dtaRunningProcesses.Columns("Quota Peak Paged Pool Usage").Visible = False
            dtaRunningProcesses.Columns("Read Operation Count").DisplayIndex = 32
            dtaRunningProcesses.Columns("Read Operation Count").Visible = False
            dtaRunningProcesses.Columns("Read Transfer Count").DisplayIndex = 33
            dtaRunningProcesses.Columns("Read Transfer Count").Visible = False
            dtaRunningProcesses.Columns("Session Id").DisplayIndex = 34
            dtaRunningProcesses.Columns("Session Id").Visible = False
            dtaRunningProcesses.Columns("Thread Count").DisplayIndex = 35
            dtaRunningProcesses.Columns("Thread Count").Visible = False
            dtaRunningProcesses.Columns("User Mode Time").DisplayIndex = 36
            dtaRunningProcesses.Columns("User Mode Time").Visible = False
            dtaRunningProcesses.Columns("Virtual Size").DisplayIndex = 37
            dtaRunningProcesses.Columns("Virtual Size").Visible = False
            dtaRunningProcesses.Columns("Windows Version").DisplayIndex = 38
            dtaRunningProcesses.Columns("Windows Version").Visible = False
            dtaRunningProcesses.Columns("Working Set Size").DisplayIndex = 39
            dtaRunningProcesses.Columns("Working Set Size").Visible = False
            dtaRunningProcesses.Columns("Write Operation Count").DisplayIndex = 40
            dtaRunningProcesses.Columns("Write Operation Count").Visible = False
            dtaRunningProcesses.Columns("Write Transfer Count").DisplayIndex = 41
            dtaRunningProcesses.Columns("Write Transfer Count").Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Collects reliability records and, when blnDoTabs is set, shows them in dtaReliabilityRecords
    ''' with nine visible columns.
    ''' </summary>
    Private Sub BtnPopulateReliabilityRecords_Click(sender As Object, e As EventArgs) Handles btnPopulateReliabilityRecords.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoReliabilityRecords_Click(Nothing, Nothing)

        ' The count check below runs after collection, so a query that adds no records leaves
        ' dtaReliabilityRecords empty rather than showing old rows.
        GetReliabilityRecordsInformationToLog(False)

        If blnDoTabs Then

            If lstReliabilityRecords.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstReliabilityRecords, dtaReliabilityRecords)

            dtaReliabilityRecords.AutoGenerateColumns = False

            dtaReliabilityRecords.Columns("Item #").DisplayIndex = 0
            dtaReliabilityRecords.Columns("Product Name").DisplayIndex = 1
            dtaReliabilityRecords.Columns("Message").DisplayIndex = 2
            dtaReliabilityRecords.Columns("Source Name").DisplayIndex = 3
            dtaReliabilityRecords.Columns("Event Identifier").DisplayIndex = 4
            dtaReliabilityRecords.Columns("Logfile").DisplayIndex = 5
            dtaReliabilityRecords.Columns("Record Number").DisplayIndex = 6
            dtaReliabilityRecords.Columns("Time Generated").DisplayIndex = 7
            dtaReliabilityRecords.Columns("User").DisplayIndex = 8

            ' Computer Name and Insertion Strings are placed at 9 and 10 and hidden, so the
            ' visible columns end at User, index 8, and the grid needs at least 11 columns.
            dtaReliabilityRecords.Columns("Computer Name").DisplayIndex = 9
            dtaReliabilityRecords.Columns("Computer Name").Visible = False
            dtaReliabilityRecords.Columns("Insertion Strings").DisplayIndex = 10
            dtaReliabilityRecords.Columns("Insertion Strings").Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Collects service information and, when blnDoTabs is set, shows it in dtaServicesInformation
    ''' with Name placed after Item # and the two session columns hidden.
    ''' </summary>
    Private Sub BtnPopulateServicesInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateServicesInformation.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoServicesInformation_Click(Nothing, Nothing)

        'Actually get the information.
        GetServicesInformationToLog(False)

        If blnDoTabs Then

            If lstServicesInformation.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstServicesInformation, dtaServicesInformation)

            dtaServicesInformation.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaServicesInformation.Columns("Item #").DisplayIndex = 0
            ' These assignments are not in ascending order. Setting DisplayIndex on one column
            ' shifts every column between its old and new position, so a later line can move a
            ' column that an earlier line already placed. The final order therefore depends on the
            ' order of these lines as well as on their values. Name only claims index 1 further
            ' down, after this line has already taken index 2.
            dtaServicesInformation.Columns("Accept Pause").DisplayIndex = 2
            dtaServicesInformation.Columns("Accept Stop").DisplayIndex = 3
            dtaServicesInformation.Columns("Caption").DisplayIndex = 4
            dtaServicesInformation.Columns("Check Point").DisplayIndex = 5
            dtaServicesInformation.Columns("Creation Class Name").DisplayIndex = 6
            dtaServicesInformation.Columns("Delayed Auto Start").DisplayIndex = 7
            dtaServicesInformation.Columns("Description").DisplayIndex = 8
            dtaServicesInformation.Columns("Desktop Interact").DisplayIndex = 9
            ' Disconnected Sessions and Total Sessions take the two highest indexes, 27 and 26,
            ' and are hidden. The grid needs at least 28 columns, and the visible columns placed
            ' here fill 0 to 25.
            dtaServicesInformation.Columns("Disconnected Sessions").DisplayIndex = 27
            dtaServicesInformation.Columns("Disconnected Sessions").Visible = False
            dtaServicesInformation.Columns("Display Name").DisplayIndex = 10
            dtaServicesInformation.Columns("Error Control").DisplayIndex = 11
            dtaServicesInformation.Columns("Exit Code").DisplayIndex = 12
            dtaServicesInformation.Columns("Name").DisplayIndex = 1
            dtaServicesInformation.Columns("Path Name").DisplayIndex = 13
            dtaServicesInformation.Columns("Process Id").DisplayIndex = 14
            dtaServicesInformation.Columns("Service Specific Exit Code").DisplayIndex = 15
            dtaServicesInformation.Columns("Service Type").DisplayIndex = 16
            dtaServicesInformation.Columns("Start Mode").DisplayIndex = 18
            dtaServicesInformation.Columns("Start Name").DisplayIndex = 19
            dtaServicesInformation.Columns("Started").DisplayIndex = 17
            dtaServicesInformation.Columns("State").DisplayIndex = 20
            dtaServicesInformation.Columns("Status").DisplayIndex = 21
            dtaServicesInformation.Columns("System Creation Class Name").DisplayIndex = 22
            dtaServicesInformation.Columns("System Name").DisplayIndex = 23
            dtaServicesInformation.Columns("Tag Id").DisplayIndex = 24
            dtaServicesInformation.Columns("Total Sessions").DisplayIndex = 26
            dtaServicesInformation.Columns("Total Sessions").Visible = False
            dtaServicesInformation.Columns("Wait Hint").DisplayIndex = 25

        End If

    End Sub

    ''' <summary>
    ''' Collects special folder locations and, when blnDoTabs is set, shows them in
    ''' dtaSpecialFolders with eight columns, none hidden.
    ''' </summary>
    Private Sub btnPopulateSpecialFolders_Click(sender As Object, e As EventArgs) Handles btnPopulateSpecialFolders.Click

        'Clear data grids so the next time they are built fresh data is collected.
        btnClearInfoSpecialFolders_Click(Nothing, Nothing)

        GetSpecialFoldersToLog(False)

        If blnDoTabs Then

            If lstSpecialFolders.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstSpecialFolders, dtaSpecialFolders)

            dtaSpecialFolders.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaSpecialFolders.Columns("Item #").DisplayIndex = 0
            ' As in the services grid, these indexes are assigned out of ascending order (3, 4, 1,
            ' 5, 7, 6, 2). Each assignment shifts the columns in between, so reordering these
            ' lines can change the final layout even though the values stay the same.
            dtaSpecialFolders.Columns("Current Path").DisplayIndex = 3
            dtaSpecialFolders.Columns("Default Path").DisplayIndex = 4
            dtaSpecialFolders.Columns("Display Name").DisplayIndex = 1
            dtaSpecialFolders.Columns("Folder Type").DisplayIndex = 5
            dtaSpecialFolders.Columns("Legacy Default Path").DisplayIndex = 7
            dtaSpecialFolders.Columns("Legacy Display Name").DisplayIndex = 6
            ' Referenced Folder takes index 2, placing it between Display Name and Current Path.
            ' The highest index used is 7, so the grid needs at least eight columns.
            dtaSpecialFolders.Columns("Referenced Folder").DisplayIndex = 2

        End If

    End Sub

    ''' <summary>
    ''' Collects startup commands and, when blnDoTabs is set, shows them in dtaStartupCommands with
    ''' two columns hidden.
    ''' </summary>
    Private Sub BtnPopulateStartupCommands_Click(sender As Object, e As EventArgs) Handles btnPopulateStartupCommands.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoStartupCommands_Click(Nothing, Nothing)

        GetStartUpCommandsToLog(False)

        If blnDoTabs Then

            If lstStartupCommands.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstStartupCommands, dtaStartupCommands)

            dtaStartupCommands.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaStartupCommands.Columns("Item #").DisplayIndex = 0
            ' Caption and Description get the two highest indexes, 6 and 7, and are hidden. Name,
            ' Command, Location, User and UserSID get 1 to 5. The values are assigned out of
            ' ascending order, so moving these lines can change the result.
            dtaStartupCommands.Columns("Caption").DisplayIndex = 6
            dtaStartupCommands.Columns("Caption").Visible = False
            dtaStartupCommands.Columns("Command").DisplayIndex = 2
            dtaStartupCommands.Columns("Description").DisplayIndex = 7
            dtaStartupCommands.Columns("Description").Visible = False
            dtaStartupCommands.Columns("Location").DisplayIndex = 3
            dtaStartupCommands.Columns("Name").DisplayIndex = 1
            dtaStartupCommands.Columns("User").DisplayIndex = 4
            dtaStartupCommands.Columns("UserSID").DisplayIndex = 5

        End If

    End Sub

    ''' <summary>
    ''' Collects storage device information and, when blnDoTabs is set, shows it in
    ''' dtaStorageInformation with the two Config Manager columns hidden at the end.
    ''' </summary>
    Private Sub BtnPopulateStorageInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateStorageInformation.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoStorageInformation_Click(Nothing, Nothing)

        ' The grid step below reads lstStorageInformation only after this call returns, so
        ' whatever this call leaves in the list is exactly what gets copied.
        GetStorageInformationToLog(False)

        If blnDoTabs Then

            If lstStorageInformation.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstStorageInformation, dtaStorageInformation)

            dtaStorageInformation.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaStorageInformation.Columns("Item #").DisplayIndex = 0
            dtaStorageInformation.Columns("Name").DisplayIndex = 1
            dtaStorageInformation.Columns("Caption").DisplayIndex = 2
            dtaStorageInformation.Columns("Description").DisplayIndex = 3
            dtaStorageInformation.Columns("Manufacturer").DisplayIndex = 4
            dtaStorageInformation.Columns("Serial Number").DisplayIndex = 5
            dtaStorageInformation.Columns("System Creation Class Name").DisplayIndex = 6
            dtaStorageInformation.Columns("Creation Class Name").DisplayIndex = 7
            dtaStorageInformation.Columns("PNP DeviceID").DisplayIndex = 8
            dtaStorageInformation.Columns("DeviceID").DisplayIndex = 9
            dtaStorageInformation.Columns("Interface Type").DisplayIndex = 10
            dtaStorageInformation.Columns("Media Loaded").DisplayIndex = 11
            dtaStorageInformation.Columns("Media Type").DisplayIndex = 12
            dtaStorageInformation.Columns("Model").DisplayIndex = 13
            dtaStorageInformation.Columns("Partitions").DisplayIndex = 14
            dtaStorageInformation.Columns("Index").DisplayIndex = 15
            dtaStorageInformation.Columns("Capability Descriptions").DisplayIndex = 16
            dtaStorageInformation.Columns("Capabilities").DisplayIndex = 17
            dtaStorageInformation.Columns("Size").DisplayIndex = 18
            dtaStorageInformation.Columns("Total Cylinders").DisplayIndex = 19
            dtaStorageInformation.Columns("Total Heads").DisplayIndex = 20
            dtaStorageInformation.Columns("Total Sectors").DisplayIndex = 21
            dtaStorageInformation.Columns("Bytes Per Sector").DisplayIndex = 22
            dtaStorageInformation.Columns("Total Tracks").DisplayIndex = 23
            dtaStorageInformation.Columns("Tracks Per Cylinder").DisplayIndex = 24
            dtaStorageInformation.Columns("Sectors Per Track").DisplayIndex = 25
            dtaStorageInformation.Columns("SCSI Bus").DisplayIndex = 26
            dtaStorageInformation.Columns("SCSI Logical Unit").DisplayIndex = 27
            dtaStorageInformation.Columns("SCSI Port").DisplayIndex = 28
            dtaStorageInformation.Columns("SCSI Target Id").DisplayIndex = 29
            dtaStorageInformation.Columns("Firmware Revision").DisplayIndex = 30
            dtaStorageInformation.Columns("Status").DisplayIndex = 31
            dtaStorageInformation.Columns("System Name").DisplayIndex = 32
            dtaStorageInformation.Columns("Signature").DisplayIndex = 33
            ' The Config Manager columns take 34 and 35 and are hidden, so the grid needs at least
            ' 36 columns, and the visible columns fill 0 to 33.
            dtaStorageInformation.Columns("Config Manager Error Code").DisplayIndex = 34
            dtaStorageInformation.Columns("Config Manager Error Code").Visible = False
            dtaStorageInformation.Columns("Config Manager User Config").DisplayIndex = 35
            dtaStorageInformation.Columns("Config Manager User Config").Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Collects the mapping between partitions, physical disks and logical disks and, when
    ''' blnDoTabs is set, shows it in dtaStorageLogicalToPhysicalMapping with eleven placed columns.
    ''' </summary>
    Private Sub BtnPopulateStorageLogicalToPhysicalMapping_Click(sender As Object, e As EventArgs) Handles btnPopulateStorageLogicalToPhysicalMapping.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoStorageLogicalToPhysicalMapping_Click(Nothing, Nothing)

        GetStorageLogicalToPhysicalMappingInformationToLog(False)

        If blnDoTabs Then

            If lstStorageLogicalToPhysicalMapping.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstStorageLogicalToPhysicalMapping, dtaStorageLogicalToPhysicalMapping)

            dtaStorageLogicalToPhysicalMapping.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaStorageLogicalToPhysicalMapping.Columns("Item #").DisplayIndex = 0
            dtaStorageLogicalToPhysicalMapping.Columns("Partition Name").DisplayIndex = 1
            dtaStorageLogicalToPhysicalMapping.Columns("Boot Partition").DisplayIndex = 2
            dtaStorageLogicalToPhysicalMapping.Columns("Bootable").DisplayIndex = 3
            dtaStorageLogicalToPhysicalMapping.Columns("Primary Partition").DisplayIndex = 4
            dtaStorageLogicalToPhysicalMapping.Columns("Physical Disk").DisplayIndex = 5
            dtaStorageLogicalToPhysicalMapping.Columns("Partition Type").DisplayIndex = 6
            dtaStorageLogicalToPhysicalMapping.Columns("Partition Size").DisplayIndex = 7
            dtaStorageLogicalToPhysicalMapping.Columns("Logical Disk").DisplayIndex = 8
            dtaStorageLogicalToPhysicalMapping.Columns("Display Drive Size").DisplayIndex = 9
            ' Logical Disk Size takes index 10, the highest used, so the grid needs at least 11
            ' columns. Nothing in this grid is hidden.
            dtaStorageLogicalToPhysicalMapping.Columns("Logical Disk Size").DisplayIndex = 10

        End If

    End Sub

    ''' <summary>
    ''' Collects the local and mapped logical disks and, when blnDoTabs is set, shows them in
    ''' dtaStoragePhysicalInformation with the drive's names and type first.
    ''' </summary>
    Private Sub BtnPopulateStoragePhysicalInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateStoragePhysicalInformation.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoStoragePhysicalInformation_Click(Nothing, Nothing)

        GetStoragePhysicalInformationToLog(False)

        If blnDoTabs Then

            If lstStoragePhysicalInformation.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstStoragePhysicalInformation, dtaStoragePhysicalInformation)

            dtaStoragePhysicalInformation.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaStoragePhysicalInformation.Columns("Item #").DisplayIndex = 0
            dtaStoragePhysicalInformation.Columns("Name").DisplayIndex = 1
            dtaStoragePhysicalInformation.Columns("Volume Name").DisplayIndex = 2
            dtaStoragePhysicalInformation.Columns("Description").DisplayIndex = 3
            dtaStoragePhysicalInformation.Columns("Drive Type").DisplayIndex = 4
            dtaStoragePhysicalInformation.Columns("File System").DisplayIndex = 5
            dtaStoragePhysicalInformation.Columns("Provider Name").DisplayIndex = 6

        End If

    End Sub

    ''' <summary>
    ''' Collects local folder shares and, when blnDoTabs is set, shows them in dtaStorageShares in
    ''' the same column order as the printer shares grid.
    ''' </summary>
    Private Sub BtnPopulateStorageShares_Click(sender As Object, e As EventArgs) Handles btnPopulateStorageShares.Click

        'Clear data grids so the next time they are built fresh data is collected.
        BtnClearInfoStorageShares_Click(Nothing, Nothing)

        GetLocalShareInformationStorage(False)

        If blnDoTabs Then

            If lstStorageShares.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstStorageShares, dtaStorageShares)

            dtaStorageShares.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaStorageShares.Columns("Item #").DisplayIndex = 0
            dtaStorageShares.Columns("Name").DisplayIndex = 1
            dtaStorageShares.Columns("Path").DisplayIndex = 2
            dtaStorageShares.Columns("Description").DisplayIndex = 3
            dtaStorageShares.Columns("Allow Maximum").DisplayIndex = 4
            dtaStorageShares.Columns("Status").DisplayIndex = 5
            dtaStorageShares.Columns("Caption").DisplayIndex = 6
            dtaStorageShares.Columns("Type").DisplayIndex = 7

        End If

    End Sub

    ''' <summary>
    ''' Collects USB controllers and, when blnDoTabs is set, shows them in
    ''' dtaUSBControllerInformation with the Config Manager and Caption columns hidden at the end.
    ''' </summary>
    Private Sub btnPopulateUSBControllerInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateUSBControllerInformation.Click

        'Clear data grids so the next time they are built fresh data is collected.
        btnClearInfoUSBControllerInformation_Click(Nothing, Nothing)

        GetUSBControllerInformationToLog(False)

        If blnDoTabs Then

            If lstUSBControllerInformation.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstUSBControllerInformation, dtaUSBControllerInformation)

            dtaUSBControllerInformation.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaUSBControllerInformation.Columns("Item #").DisplayIndex = 0
            dtaUSBControllerInformation.Columns("Name").DisplayIndex = 1
            dtaUSBControllerInformation.Columns("Manufacturer").DisplayIndex = 2
            dtaUSBControllerInformation.Columns("Description").DisplayIndex = 3
            dtaUSBControllerInformation.Columns("Protocol Supported").DisplayIndex = 4
            dtaUSBControllerInformation.Columns("Status").DisplayIndex = 5
            dtaUSBControllerInformation.Columns("DeviceID").DisplayIndex = 6
            dtaUSBControllerInformation.Columns("PNP DeviceID").DisplayIndex = 7
            dtaUSBControllerInformation.Columns("System Name").DisplayIndex = 8
            dtaUSBControllerInformation.Columns("Creation Class Name").DisplayIndex = 9
            dtaUSBControllerInformation.Columns("System Creation Class Name").DisplayIndex = 10
            dtaUSBControllerInformation.Columns("Config Manager Error Code").DisplayIndex = 11
            dtaUSBControllerInformation.Columns("Config Manager Error Code").Visible = False
            dtaUSBControllerInformation.Columns("Config Manager User Config").DisplayIndex = 12
            dtaUSBControllerInformation.Columns("Config Manager User Config").Visible = False
            dtaUSBControllerInformation.Columns("Caption").DisplayIndex = 13
            dtaUSBControllerInformation.Columns("Caption").Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Collects USB hubs and, when blnDoTabs is set, shows them in dtaUSBHubInformation with the
    ''' Config Manager and Caption columns hidden at the end.
    ''' </summary>
    Private Sub btnPopulateUSBHubInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateUSBHubInformation.Click

        'Clear data grids so the next time they are built fresh data is collected.
        btnClearInfoUSBHubInformation_Click(Nothing, Nothing)

        GetUSBHubInformationToLog(False)

        If blnDoTabs Then

            If lstUSBHubInformation.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstUSBHubInformation, dtaUSBHubInformation)

            dtaUSBHubInformation.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaUSBHubInformation.Columns("Item #").DisplayIndex = 0
            dtaUSBHubInformation.Columns("Name").DisplayIndex = 1
            dtaUSBHubInformation.Columns("Description").DisplayIndex = 2
            dtaUSBHubInformation.Columns("Status").DisplayIndex = 3
            dtaUSBHubInformation.Columns("DeviceID").DisplayIndex = 4
            dtaUSBHubInformation.Columns("PNP DeviceID").DisplayIndex = 5
            dtaUSBHubInformation.Columns("System Name").DisplayIndex = 6
            dtaUSBHubInformation.Columns("Creation Class Name").DisplayIndex = 7
            dtaUSBHubInformation.Columns("System Creation Class Name").DisplayIndex = 8
            dtaUSBHubInformation.Columns("Config Manager Error Code").DisplayIndex = 9
            dtaUSBHubInformation.Columns("Config Manager Error Code").Visible = False
            dtaUSBHubInformation.Columns("Config Manager User Config").DisplayIndex = 10
            dtaUSBHubInformation.Columns("Config Manager User Config").Visible = False
            dtaUSBHubInformation.Columns("Caption").DisplayIndex = 11
            dtaUSBHubInformation.Columns("Caption").Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Collects video controllers and screens and, when blnDoTabs is set, shows the controllers in
    ''' dtaVideoInformation with Caption hidden at the end.
    ''' </summary>
    Private Sub btnPopulateVideoInformation_Click(sender As Object, e As EventArgs) Handles btnPopulateVideoInformation.Click

        'Clear data grids so the next time they are built fresh data is collected.
        btnClearInfoVideoInformation_Click(Nothing, Nothing)

        GetVideoInformationToLog(False)

        If blnDoTabs Then

            If lstVideoInformation.Items.Count = 0 Then

                Exit Sub

            End If

            'Import the information collected into a data grid in the data tab for easy display.
            CopyInformationIntoDataGrid(lstVideoInformation, dtaVideoInformation)

            dtaVideoInformation.AutoGenerateColumns = False

            'Now that we know we have data rearrange the colum display order for readability.
            dtaVideoInformation.Columns("Item #").DisplayIndex = 0
            dtaVideoInformation.Columns("Name").DisplayIndex = 1
            dtaVideoInformation.Columns("Adapter Compatibility").DisplayIndex = 2
            dtaVideoInformation.Columns("AdapterRAM").DisplayIndex = 3
            dtaVideoInformation.Columns("Driver Version").DisplayIndex = 4
            dtaVideoInformation.Columns("Driver Date").DisplayIndex = 5
            dtaVideoInformation.Columns("Status").DisplayIndex = 6
            dtaVideoInformation.Columns("DeviceID").DisplayIndex = 7
            dtaVideoInformation.Columns("PNP DeviceID").DisplayIndex = 8
            dtaVideoInformation.Columns("Caption").DisplayIndex = 9
            dtaVideoInformation.Columns("Caption").Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Gathers every tab again: after the start's complete pass, with the preferences' startup-only
    ''' box checked, GetComputerSystemInformation runs every section.
    ''' </summary>
    Private Sub BtnRefreshTabs_Click(sender As Object, e As EventArgs) Handles btnRefreshTabs.Click, mnuActionsRefreshTabs.Click
        Call GetComputerSystemInformation()
    End Sub

    ''' <summary>
    ''' Writes the assessment report into LoggingPathInUse, under a name Open Results File lists, with
    ''' every section the Search Report menu looks for, then shows it. Shared by the button, the
    ''' Actions menu and the tray menu.
    ''' </summary>
    Private Sub BtnRunAssessment_Click(sender As Object, e As EventArgs) Handles btnRunAssessment.Click, mnuActionsRunAssessment.Click, mnuContextMenuRunAssessment.Click
        ' A failing step is skipped and the next one runs, as in GetComputerSystemInformation.
        On Error GoTo RunAssessmentError

        ' Each collector writes its section when called with True; Sections holds their status lines.
        Dim Collectors() As Action(Of Boolean) = {
            AddressOf GetStartUpCommandsToLog, AddressOf GetEnvironmentVariablesInformationSystem,
            AddressOf GetEnvironmentVariablesInformationUser, AddressOf GetFileAssociationsToLog,
            AddressOf GetSpecialFoldersToLog, AddressOf GetCPUInformationToLog, AddressOf GetBIOSInformationToLog,
            AddressOf GetVideoInformationToLog, AddressOf GetMultimediaCodecsInformationToLog,
            AddressOf GetAudioDevicesToLog, AddressOf GetMemoryPhysicalInformationToLog,
            AddressOf GetUSBControllerInformationToLog, AddressOf GetUSBHubInformationToLog,
            AddressOf GetDriversToLogMicrosoft, AddressOf GetDriversOEMToLog,
            AddressOf GetNetworkAdapterConfigurationToLog, AddressOf GetIP4RouteTableToLog,
            AddressOf GetLocalShareInformationStorage, AddressOf GetLocalShareInformationPrinter,
            AddressOf GetRunningProcessesToLog, AddressOf GetServicesInformationToLog,
            AddressOf OutPutInstalledAppsToLogs, AddressOf GetEventErrorInformationToLog,
            AddressOf GetReliabilityRecordsInformationToLog, AddressOf GetCDDVDInformationToLog,
            AddressOf GetStorageInformationToLog, AddressOf GetStorageLogicalToPhysicalMappingInformationToLog,
            AddressOf GetStoragePhysicalInformationToLog, AddressOf GetPrinterInformationToLog,
            AddressOf GetPrinterDriversInformationToLog, AddressOf GetPrintJobsInformationToLog}
        Dim Sections() As String = {
            "Startup Commands Information", "Environment Variables Information (System)",
            "Environment Variables Information (User)", "File Associations Information", "Special Folders Information",
            "CPU Information", "BIOS Information", "Video Information", "Multimedia Codecs Information",
            "Audio Devices Information", "Physical Memory Information", "USB Controller Information",
            "USB Hub Information", "Drivers (Microsoft) Information", "Drivers (OEM) Information",
            "Network Adapter Configuration Information", "IP V4 Route Table Information", "Folder Share Information",
            "Printer Share Information", "Running Processes Information", "Services Information",
            "Installed Applications Information", "Event Error Information", "Reliability Records Information",
            "CD / DVD Information", "Storage Information", "Storage Logical To Physical Mapping Information",
            "Storage Physical Information", "Printer Information", "Printer Drivers Information",
            "Print Jobs Information"}

        UpdateProcessIsRunning = True
        btnRunAssessment.Enabled = False
        tabCtlInformation.SelectTab(tabApplicationStatus)
        lblApplicationStatus.Text = "Running Assessment. . . . ." & vbNewLine & "System Information" & vbNewLine
        picProcessing.Enabled = True
        pgProgress.Value = 0

        LoggingFileName = IO.Path.Combine(LoggingPathInUse, "[" & strCompanyBranding & "_WEA]" & My.Computer.Name & "_" & Date.Now.ToString("yyyy-MM-dd_HH-mm-ss") & ".txt")
        Call CreateLogThisSession()

        If CreateLogFileSuccess = False Then
            MsgBox("Unable to write the assessment report in '" & LoggingPathInUse & "'.", MsgBoxStyle.Information, "Assessment Report Error:")
        Else
            Call WriteSystemInformationToLog()
            ' Gathers the list that OutPutInstalledAppsToLogs writes.
            Call GetInstalledAppsToLog()

            For intProgress As Integer = 0 To Collectors.Length - 1
                lblApplicationStatus.Text = lblApplicationStatus.Text & Sections(intProgress) & vbNewLine
                Collectors(intProgress)(True)
                pgProgress.Value = CInt((intProgress + 1) / Collectors.Length * 100)
            Next

            Call LogUserProfileFolderProfiles()
            Call CloseOutLogThisSession()

            btnDisplayResults.Enabled = True
            Call BtnDisplayResults_Click(Nothing, Nothing)
        End If

        lblApplicationStatus.Text = ""
        picProcessing.Enabled = False
        btnRunAssessment.Enabled = True
        UpdateProcessIsRunning = False
        Exit Sub

RunAssessmentError:
        Resume Next
    End Sub

End Class
