''' <summary>
''' One application read from an Uninstall registry key by modInstalledApplications.
''' </summary>
Public Class InstalledApplication
    Public Property DisplayName As String
    Public Property RegistryKeyName As String
    Public Property InstalledVersion As String
    Public Property Publisher As String
    Public Property InstalledDate As String
    Public Property UnInstallString As String
    Public Property OriginalRegistryKey As String
End Class
