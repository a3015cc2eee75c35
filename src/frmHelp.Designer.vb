<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Dashboard")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Application Status")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("System Information")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Office 365 Language Support")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Office 365 User Identity Information")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Microsoft Office Add-Ins")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Microsoft Outlook")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Skype for Business (LYNC)")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cisco Jabber")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Symantec Endpoint Protection (SEP)")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SCCM Information")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("JAVA Versions")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Environmental Variables (System)")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Environmental Variables (User)")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Startup Commands")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Running Processes")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Services")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Installed Applications")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Event Error Logs")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reliability Records")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Storage Shares")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Printer Shares")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Drivers (Microsoft)")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Drivers (OEM)")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Audio Devices")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Memory Information")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("CD / DVD Information")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Storage Information")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Storage (Logical to Physical Mapping)")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Storage (Physical Information)")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Printer Information")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Printer Drivers")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Print Jobs Information")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Network Adapters")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IP V4 Network Tables")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PING")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("TraceRT")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IPConfig /All")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AD Computer Lookup")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AD User Lookup")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Full AD Computer Report")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Full AD User Report")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Show Assessment Report")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Actions Menu")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Information Tabs Menu")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Search Report Menu")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tools - Applications Menu")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tools - Control Panel Menu")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tools - Monitors Menu")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tools - Management Tools Menu")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Options Menu")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Help Menu")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Show ..... Tabs at ..... Location")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Show / Hide Filters")
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tvHelpItems = New System.Windows.Forms.TreeView()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.picInformation = New System.Windows.Forms.PictureBox()
        Me.txtHelpText = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        CType(Me.picInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(365, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Windows Environment Assessment - Help"
        '
        'tvHelpItems
        '
        Me.tvHelpItems.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvHelpItems.Location = New System.Drawing.Point(4, 40)
        Me.tvHelpItems.Name = "tvHelpItems"
        TreeNode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode1.Name = "itmDashboard"
        TreeNode1.Text = "Dashboard"
        TreeNode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode2.Name = "itmApplicationStatus"
        TreeNode2.Text = "Application Status"
        TreeNode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode3.Name = "itmSystemInformation"
        TreeNode3.Text = "System Information"
        TreeNode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode4.Name = "itmOffice365LanguageSupport"
        TreeNode4.Text = "Office 365 Language Support"
        TreeNode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode5.Name = "itmOffice365UserIdentityInformation"
        TreeNode5.Text = "Office 365 User Identity Information"
        TreeNode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode6.Name = "itmMicrosoftOfficeAddIns"
        TreeNode6.Text = "Microsoft Office Add-Ins"
        TreeNode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode7.Name = "itmMicrosoftOutlook"
        TreeNode7.Text = "Microsoft Outlook"
        TreeNode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode8.Name = "itmSkypeForBusinessLYNC"
        TreeNode8.Text = "Skype for Business (LYNC)"
        TreeNode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode9.Name = "itmCiscoJabber"
        TreeNode9.Text = "Cisco Jabber"
        TreeNode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode10.Name = "itmSymantecEndpointProtectionSEP"
        TreeNode10.Text = "Symantec Endpoint Protection (SEP)"
        TreeNode11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode11.Name = "itmSCCMInformation"
        TreeNode11.Text = "SCCM Information"
        TreeNode12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode12.Name = "itmJAVAVersions"
        TreeNode12.Text = "JAVA Versions"
        TreeNode13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode13.Name = "itmEnvironmentalVariablesSystem"
        TreeNode13.Text = "Environmental Variables (System)"
        TreeNode14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode14.Name = "itmEnvironmentalVariablesUser"
        TreeNode14.Text = "Environmental Variables (User)"
        TreeNode15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode15.Name = "itmStartupCommands"
        TreeNode15.Text = "Startup Commands"
        TreeNode16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode16.Name = "itmRunningProcesses"
        TreeNode16.Text = "Running Processes"
        TreeNode17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode17.Name = "itmServices"
        TreeNode17.Text = "Services"
        TreeNode18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode18.Name = "itmInstalledApplications"
        TreeNode18.Text = "Installed Applications"
        TreeNode19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode19.Name = "itmEventErrorLogs"
        TreeNode19.Text = "Event Error Logs"
        TreeNode20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode20.Name = "itmReliabilityRecords"
        TreeNode20.Text = "Reliability Records"
        TreeNode21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode21.Name = "itmStorageShares"
        TreeNode21.Text = "Storage Shares"
        TreeNode22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode22.Name = "itmPrinterShares"
        TreeNode22.Text = "Printer Shares"
        TreeNode23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode23.Name = "itmDriversMicrosoft"
        TreeNode23.Text = "Drivers (Microsoft)"
        TreeNode24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode24.Name = "itmDriversOEM"
        TreeNode24.Text = "Drivers (OEM)"
        TreeNode25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode25.Name = "itmAudioDevices"
        TreeNode25.Text = "Audio Devices"
        TreeNode26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode26.Name = "itmMemoryInformation"
        TreeNode26.Text = "Memory Information"
        TreeNode27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode27.Name = "itmCD_DVDInformation"
        TreeNode27.Text = "CD / DVD Information"
        TreeNode28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode28.Name = "itmStorageInformation"
        TreeNode28.Text = "Storage Information"
        TreeNode29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode29.Name = "itmStorageLogicalToPhysicalMapping"
        TreeNode29.Text = "Storage (Logical to Physical Mapping)"
        TreeNode30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode30.Name = "itmStoragePhysicalInformation"
        TreeNode30.Text = "Storage (Physical Information)"
        TreeNode31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode31.Name = "itmPrinterInformation"
        TreeNode31.Text = "Printer Information"
        TreeNode32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode32.Name = "itmPrinterDrivers"
        TreeNode32.Text = "Printer Drivers"
        TreeNode33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode33.Name = "itmPrintJobsInformation"
        TreeNode33.Text = "Print Jobs Information"
        TreeNode34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode34.Name = "itmNetworkAdapters"
        TreeNode34.Text = "Network Adapters"
        TreeNode35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode35.Name = "itmIPV4NetworkTables"
        TreeNode35.Text = "IP V4 Network Tables"
        TreeNode36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode36.Name = "itmPING"
        TreeNode36.Text = "PING"
        TreeNode37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode37.Name = "itmTraceRT"
        TreeNode37.Text = "TraceRT"
        TreeNode38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode38.Name = "itmIPConfig_All"
        TreeNode38.Text = "IPConfig /All"
        TreeNode39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode39.Name = "itmADComputerLookup"
        TreeNode39.Text = "AD Computer Lookup"
        TreeNode40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode40.Name = "itmADUserLookup"
        TreeNode40.Text = "AD User Lookup"
        TreeNode41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode41.Name = "itmFullADComputerReport"
        TreeNode41.Text = "Full AD Computer Report"
        TreeNode42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode42.Name = "itmFullADUserReport"
        TreeNode42.Text = "Full AD User Report"
        TreeNode43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TreeNode43.Name = "itmShowAssessmentReport"
        TreeNode43.Text = "Show Assessment Report"
        TreeNode44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode44.Name = "itmActionsMenu"
        TreeNode44.Text = "Actions Menu"
        TreeNode45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode45.Name = "itmInformationTabsMenu"
        TreeNode45.Text = "Information Tabs Menu"
        TreeNode46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode46.Name = "itmSearchReportMenu"
        TreeNode46.Text = "Search Report Menu"
        TreeNode47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode47.Name = "itmToolsApplicationsMenu"
        TreeNode47.Text = "Tools - Applications Menu"
        TreeNode48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode48.Name = "itmToolsControlPanelMenu"
        TreeNode48.Text = "Tools - Control Panel Menu"
        TreeNode49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode49.Name = "itmToolsMonitorsMenu"
        TreeNode49.Text = "Tools - Monitors Menu"
        TreeNode50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode50.Name = "itmToolsManagementToolsMenu"
        TreeNode50.Text = "Tools - Management Tools Menu"
        TreeNode51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode51.Name = "itmOptionsMenu"
        TreeNode51.Text = "Options Menu"
        TreeNode52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode52.Name = "itmHelpMenu"
        TreeNode52.Text = "Help Menu"
        TreeNode53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode53.Name = "itmShowTabsAtLocation"
        TreeNode53.Text = "Show ..... Tabs at ..... Location"
        TreeNode54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TreeNode54.Name = "itmShowHideFilters"
        TreeNode54.Text = "Show / Hide Filters"
        Me.tvHelpItems.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52, TreeNode53, TreeNode54})
        Me.tvHelpItems.Size = New System.Drawing.Size(254, 660)
        Me.tvHelpItems.TabIndex = 1
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(840, 4)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(75, 23)
        Me.btnPrevious.TabIndex = 2
        Me.btnPrevious.Text = "< &Previous"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(924, 4)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 3
        Me.btnNext.Text = "&Next >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(921, 677)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'picInformation
        '
        Me.picInformation.BackColor = System.Drawing.SystemColors.Control
        Me.picInformation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picInformation.Location = New System.Drawing.Point(264, 279)
        Me.picInformation.MaximumSize = New System.Drawing.Size(735, 390)
        Me.picInformation.MinimumSize = New System.Drawing.Size(735, 390)
        Me.picInformation.Name = "picInformation"
        Me.picInformation.Size = New System.Drawing.Size(735, 390)
        Me.picInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picInformation.TabIndex = 5
        Me.picInformation.TabStop = False
        '
        'txtHelpText
        '
        Me.txtHelpText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHelpText.Location = New System.Drawing.Point(264, 40)
        Me.txtHelpText.Multiline = True
        Me.txtHelpText.Name = "txtHelpText"
        Me.txtHelpText.ReadOnly = True
        Me.txtHelpText.Size = New System.Drawing.Size(735, 233)
        Me.txtHelpText.TabIndex = 6
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.Location = New System.Drawing.Point(264, 40)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(735, 629)
        Me.RichTextBox1.TabIndex = 7
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'frmHelp
        '
        Me.AcceptButton = Me.btnClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1008, 711)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.txtHelpText)
        Me.Controls.Add(Me.picInformation)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.tvHelpItems)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Windows Environment Assessment - Help"
        CType(Me.picInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents Label1 As Label
    Friend WithEvents tvHelpItems As TreeView
    Friend WithEvents btnPrevious As Button
    Friend WithEvents btnNext As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents picInformation As PictureBox
    Friend WithEvents txtHelpText As TextBox
    Friend WithEvents RichTextBox1 As RichTextBox
End Class
