''' <summary>
''' Starts Windows tools and Control Panel pages in separate processes. Each public Run method
''' passes one fixed program name, with or without a fixed argument string, to RunProgram, which
''' launches it and returns without waiting. Control Panel pages go through control.exe, either by
''' canonical name (/name Microsoft.X) or by .cpl file; consoles go through mmc.exe with an .msc
''' file. A launch failure becomes an information message box rather than an exception, so callers
''' need no error handling and get no result back. The methods share no state and can be called in
''' any order.
''' </summary>
Module modRunExternalApplications

    ''' <summary>
    ''' Starts a Windows tool with its arguments. A tool that cannot be started is reported to the
    ''' user, and the program carries on.
    ''' </summary>
    Private Sub RunProgram(FileName As String, Optional Arguments As String = "")
        Try
            ' Process.Start returns once the process is launched and the Process it returns is
            ' dropped, so the program neither waits for the tool nor learns its exit code.
            Process.Start(FileName, Arguments)
        Catch ex As Exception
            ' Trim removes the trailing space left by an empty Arguments, so a failed
            ' RunCommandPrompt reports 'cmd.exe' rather than 'cmd.exe '.
            MsgBox("Unable to start '" & Trim(FileName & " " & Arguments) & "' due to the following error: " & vbNewLine & ex.Message, MsgBoxStyle.Information, "Application Start Error:")
        End Try
    End Sub

    Public Sub RunAddRemovePrograms()
        ' control.exe with /name and a canonical name opens that one Control Panel item directly;
        ' every Microsoft.* call below uses the same form.
        RunProgram("control.exe", "/name Microsoft.ProgramsAndFeatures")
    End Sub

    Public Sub RunBitLockerEncryption()
        RunProgram("control.exe", "/name Microsoft.BitLockerDriveEncryption")
    End Sub

    Public Sub RunCommandPrompt()
        RunProgram("cmd.exe")
    End Sub

    Public Sub RunCredentialManger()
        RunProgram("control.exe", "/name Microsoft.CredentialManager")
    End Sub

    Public Sub RunDefaultPrograms()
        RunProgram("control.exe", "/name Microsoft.DefaultPrograms")
    End Sub

    Public Sub RunDefrag()
        RunProgram("dfrgui.exe")
    End Sub

    Public Sub RunDeviceManager()
        ' mmc.exe loads the console file given as its argument; disk, computer, printer and
        ' services management use the same form.
        RunProgram("mmc.exe", "devmgmt.msc")
    End Sub

    Public Sub RunDiskManagement()
        RunProgram("mmc.exe", "diskmgmt.msc")
    End Sub

    Public Sub RunEaseofAccessCenter()
        RunProgram("control.exe", "/name Microsoft.EaseOfAccessCenter")
    End Sub

    Public Sub RunExplorer(Optional FolderPath As String = "")
        ' With the default empty FolderPath, explorer.exe gets no arguments and opens its default
        ' window rather than a folder.
        RunProgram("explorer.exe", FolderPath)
    End Sub

    Public Sub RunInternetSettings()
        RunProgram("control.exe", "/name Microsoft.InternetOptions")
    End Sub

    Public Sub RunLegacyHardware()
        RunProgram("hdwwiz.exe")
    End Sub

    Public Sub RunMailSettings()
        ' control.exe given a .cpl file name opens that applet; network adapters and system
        ' properties use the same form.
        RunProgram("control.exe", "mlcfg32.cpl")
    End Sub

    Public Sub RunManageComputer()
        RunProgram("mmc.exe", "compmgmt.msc")
    End Sub

    Public Sub RunMSConfig()
        RunProgram("msconfig.exe")
    End Sub

    Public Sub RunMSPaint()
        RunProgram("mspaint.exe")
    End Sub

    Public Sub RunNetworkAdapters()
        RunProgram("control.exe", "ncpa.cpl")
    End Sub

    Public Sub RunNotePad()
        RunProgram("notepad.exe")
    End Sub

    Public Sub RunPerformanceMonitor()
        RunProgram("perfmon.exe")
    End Sub

    Public Sub RunPowerSettings()
        RunProgram("control.exe", "/name Microsoft.PowerOptions")
    End Sub

    Public Sub RunPrinterManagement()
        RunProgram("mmc.exe", "printmanagement.msc")
    End Sub

    Public Sub RunProblemStepsRecorder()
        RunProgram("psr.exe")
    End Sub

    Public Sub RunRegedit()
        RunProgram("regedit.exe")
    End Sub

    Public Sub RunRegionSettings()
        RunProgram("control.exe", "/name Microsoft.RegionAndLanguage")
    End Sub

    Public Sub RunReliabilityMonitor()
        ' The /rel switch makes perfmon.exe open the Reliability Monitor rather than the
        ' Performance Monitor.
        RunProgram("perfmon.exe", "/rel")
    End Sub

    Public Sub RunResourceMonitor()
        RunProgram("resmon.exe")
    End Sub

    Public Sub RunServicesManagement()
        RunProgram("mmc.exe", "services.msc")
    End Sub

    Public Sub RunSnippingTool()
        RunProgram("SnippingTool.exe")
    End Sub

    Public Sub RunSoundSettings()
        RunProgram("control.exe", "/name Microsoft.Sound")
    End Sub

    Public Sub RunStorageSpace()
        RunProgram("control.exe", "/name Microsoft.StorageSpaces")
    End Sub

    Public Sub RunSystemProperties()
        RunProgram("control.exe", "sysdm.cpl")
    End Sub

    Public Sub RunTaskManager()
        RunProgram("taskmgr.exe")
    End Sub

    Public Sub RunTroubleshooting()
        RunProgram("control.exe", "/name Microsoft.Troubleshooting")
    End Sub

    Public Sub RunUserAccounts()
        RunProgram("control.exe", "/name Microsoft.UserAccounts")
    End Sub

    Public Sub RunWindowsFirewall()
        RunProgram("control.exe", "/name Microsoft.WindowsFirewall")
    End Sub

End Module
