Imports System.Management

''' <summary>
''' The operating system, computer system and processor details the main window and the report
''' show, each read from WMI when it is asked for (the first instance of the class). The two dates
''' stay DMTF datetime strings, which the callers convert with ManagementDateTimeConverter.
''' </summary>
Public Class WMI

    Public ReadOnly Property OSVersion As String
        Get
            Return ReadProperty("Win32_OperatingSystem", "Version")
        End Get
    End Property

    Public ReadOnly Property WindowsInstallDate As String
        Get
            Return ReadProperty("Win32_OperatingSystem", "InstallDate")
        End Get
    End Property

    Public ReadOnly Property WindowsBootDate As String
        Get
            Return ReadProperty("Win32_OperatingSystem", "LastBootUpTime")
        End Get
    End Property

    Public ReadOnly Property WindowsDirectory As String
        Get
            Return ReadProperty("Win32_OperatingSystem", "WindowsDirectory")
        End Get
    End Property

    Public ReadOnly Property Manufacturer As String
        Get
            Return ReadProperty("Win32_ComputerSystem", "Manufacturer")
        End Get
    End Property

    Public ReadOnly Property Model As String
        Get
            Return ReadProperty("Win32_ComputerSystem", "Model")
        End Get
    End Property

    Public ReadOnly Property SystemType As String
        Get
            Return ReadProperty("Win32_ComputerSystem", "SystemType")
        End Get
    End Property

    Public ReadOnly Property Domain As String
        Get
            Return ReadProperty("Win32_ComputerSystem", "Domain")
        End Get
    End Property

    Public ReadOnly Property ProcessorMaxClockSpeed As String
        Get
            Return ReadProperty("Win32_Processor", "MaxClockSpeed")
        End Get
    End Property

    Public ReadOnly Property ProcessorNumberOfCores As String
        Get
            Return ReadProperty("Win32_Processor", "NumberOfCores")
        End Get
    End Property

    Public ReadOnly Property ProcessorNumberOfLogicalProcessors As String
        Get
            Return ReadProperty("Win32_Processor", "NumberOfLogicalProcessors")
        End Get
    End Property

    ''' <summary>
    ''' A null value, or a class with no instance, gives "". Query errors reach the caller.
    ''' </summary>
    Private Function ReadProperty(ByVal Win32Class As String, ByVal PropertyName As String) As String
        For Each Item As ManagementObject In New ManagementObjectSearcher("SELECT * FROM " & Win32Class).Get()
            Return Item(PropertyName) & ""
        Next
        Return ""
    End Function

End Class
