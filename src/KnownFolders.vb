''' <summary>
''' The Windows known folders that Special Folders lists, with the names, types and legacy (Windows
''' XP) names and paths Windows documents for them. Current and default paths come from
''' Environment.GetFolderPath, so they answer wherever .NET does.
''' </summary>
Public NotInheritable Class KnownFolders

    ''' <summary>
    ''' Each value is the folder's CSIDL, which is also its Environment.SpecialFolder value.
    ''' </summary>
    Public Enum KnownFolder
        ''' <summary>
        ''' Each member takes its Environment.SpecialFolder value, so FolderPath can cast a member
        ''' back with CType and pass it to Environment.GetFolderPath unchanged. Some names differ
        ''' from the SpecialFolder ones (Desktop is DesktopDirectory, Profile is UserProfile), and
        ''' error messages use these names through Folder.ToString.
        ''' </summary>
        Desktop = Environment.SpecialFolder.DesktopDirectory
        Documents = Environment.SpecialFolder.MyDocuments
        Music = Environment.SpecialFolder.MyMusic
        Pictures = Environment.SpecialFolder.MyPictures
        Videos = Environment.SpecialFolder.MyVideos
        Favorites = Environment.SpecialFolder.Favorites
        RoamingAppData = Environment.SpecialFolder.ApplicationData
        LocalAppData = Environment.SpecialFolder.LocalApplicationData
        StartMenu = Environment.SpecialFolder.StartMenu
        Programs = Environment.SpecialFolder.Programs
        Startup = Environment.SpecialFolder.Startup
        SendTo = Environment.SpecialFolder.SendTo
        Recent = Environment.SpecialFolder.Recent
        Templates = Environment.SpecialFolder.Templates
        Profile = Environment.SpecialFolder.UserProfile
        InternetCache = Environment.SpecialFolder.InternetCache
        Cookies = Environment.SpecialFolder.Cookies
        History = Environment.SpecialFolder.History
        Windows = Environment.SpecialFolder.Windows
        System = Environment.SpecialFolder.System
        SystemX86 = Environment.SpecialFolder.SystemX86
        ProgramFiles = Environment.SpecialFolder.ProgramFiles
        ProgramFilesX86 = Environment.SpecialFolder.ProgramFilesX86
        ProgramFilesCommon = Environment.SpecialFolder.CommonProgramFiles
        Fonts = Environment.SpecialFolder.Fonts
        ProgramData = Environment.SpecialFolder.CommonApplicationData
        PublicDesktop = Environment.SpecialFolder.CommonDesktopDirectory
        PublicDocuments = Environment.SpecialFolder.CommonDocuments
        CommonStartMenu = Environment.SpecialFolder.CommonStartMenu
        CommonPrograms = Environment.SpecialFolder.CommonPrograms
        CommonStartup = Environment.SpecialFolder.CommonStartup
        ComputerFolder = Environment.SpecialFolder.MyComputer
        ''' <summary>
        ''' This is the one member not taken from Environment.SpecialFolder. Details answers for it
        ''' through Case Else, and FolderPath never passes it to GetFolderPath because its type is
        ''' VIRTUAL.
        ''' </summary>
        RecycleBinFolder = &HA
    End Enum

    ''' <summary>
    ''' Display name, folder type, legacy display name and legacy default path.
    ''' </summary>
    Private Shared Function Details(Folder As KnownFolder) As String()
        ' Builds a new four-element array on every call, which the four public accessors index at
        ' 0 to 3. Legacy paths come back with their %VARIABLE% parts unexpanded.
        Select Case Folder
            Case KnownFolder.Desktop : Return {"Desktop", "PERUSER", "Desktop", "%USERPROFILE%\Desktop"}
            Case KnownFolder.Documents : Return {"Documents", "PERUSER", "My Documents", "%USERPROFILE%\My Documents"}
            Case KnownFolder.Music : Return {"Music", "PERUSER", "My Music", "%USERPROFILE%\My Documents\My Music"}
            Case KnownFolder.Pictures : Return {"Pictures", "PERUSER", "My Pictures", "%USERPROFILE%\My Documents\My Pictures"}
            Case KnownFolder.Videos : Return {"Videos", "PERUSER", "My Videos", "%USERPROFILE%\My Documents\My Videos"}
            Case KnownFolder.Favorites : Return {"Favorites", "PERUSER", "Favorites", "%USERPROFILE%\Favorites"}
            Case KnownFolder.RoamingAppData : Return {"Roaming", "PERUSER", "Application Data", "%USERPROFILE%\Application Data"}
            Case KnownFolder.LocalAppData : Return {"Local", "PERUSER", "Application Data", "%USERPROFILE%\Local Settings\Application Data"}
            Case KnownFolder.StartMenu : Return {"Start Menu", "PERUSER", "Start Menu", "%USERPROFILE%\Start Menu"}
            Case KnownFolder.Programs : Return {"Programs", "PERUSER", "Programs", "%USERPROFILE%\Start Menu\Programs"}
            Case KnownFolder.Startup : Return {"Startup", "PERUSER", "Startup", "%USERPROFILE%\Start Menu\Programs\StartUp"}
            Case KnownFolder.SendTo : Return {"SendTo", "PERUSER", "SendTo", "%USERPROFILE%\SendTo"}
            Case KnownFolder.Recent : Return {"Recent Items", "PERUSER", "My Recent Documents", "%USERPROFILE%\Recent"}
            Case KnownFolder.Templates : Return {"Templates", "PERUSER", "Templates", "%USERPROFILE%\Templates"}
            ' The user name is read at call time, so both names reflect the account running the
            ' process rather than a fixed string.
            Case KnownFolder.Profile : Return {Environment.UserName, "FIXED", Environment.UserName, "%USERPROFILE%"}
            Case KnownFolder.InternetCache : Return {"Temporary Internet Files", "PERUSER", "Temporary Internet Files", "%USERPROFILE%\Local Settings\Temporary Internet Files"}
            Case KnownFolder.Cookies : Return {"Cookies", "PERUSER", "Cookies", "%USERPROFILE%\Cookies"}
            Case KnownFolder.History : Return {"History", "PERUSER", "History", "%USERPROFILE%\Local Settings\History"}
            Case KnownFolder.Windows : Return {"Windows", "FIXED", "WINDOWS", "%windir%"}
            Case KnownFolder.System : Return {"System32", "FIXED", "system32", "%windir%\system32"}
            ' Same details as System; the two members differ only in the path GetFolderPath
            ' returns for them.
            Case KnownFolder.SystemX86 : Return {"System32", "FIXED", "system32", "%windir%\system32"}
            Case KnownFolder.ProgramFiles : Return {"Program Files", "FIXED", "Program Files", "%SystemDrive%\Program Files"}
            ' Same details as ProgramFiles, in the same way as System and SystemX86.
            Case KnownFolder.ProgramFilesX86 : Return {"Program Files", "FIXED", "Program Files", "%SystemDrive%\Program Files"}
            Case KnownFolder.ProgramFilesCommon : Return {"Common Files", "FIXED", "Common Files", "%ProgramFiles%\Common Files"}
            Case KnownFolder.Fonts : Return {"Fonts", "FIXED", "Fonts", "%windir%\Fonts"}
            Case KnownFolder.ProgramData : Return {"ProgramData", "FIXED", "Application Data", "%ALLUSERSPROFILE%\Application Data"}
            Case KnownFolder.PublicDesktop : Return {"Public Desktop", "COMMON", "Desktop", "%ALLUSERSPROFILE%\Desktop"}
            Case KnownFolder.PublicDocuments : Return {"Public Documents", "COMMON", "Shared Documents", "%ALLUSERSPROFILE%\Documents"}
            Case KnownFolder.CommonStartMenu : Return {"Start Menu", "COMMON", "Start Menu", "%ALLUSERSPROFILE%\Start Menu"}
            Case KnownFolder.CommonPrograms : Return {"Programs", "COMMON", "Programs", "%ALLUSERSPROFILE%\Start Menu\Programs"}
            Case KnownFolder.CommonStartup : Return {"Startup", "COMMON", "Startup", "%ALLUSERSPROFILE%\Start Menu\Programs\StartUp"}
            ' A virtual folder gets an empty legacy path, which LegacyDefaultPath passes on as it
            ' is.
            Case KnownFolder.ComputerFolder : Return {"Computer", "VIRTUAL", "My Computer", ""}
            ' Catches RecycleBinFolder and also any integer cast to KnownFolder that matches no
            ' member, so such a value reads as a virtual Recycle Bin and FolderPath throws for it.
            Case Else : Return {"Recycle Bin", "VIRTUAL", "Recycle Bin", ""}
        End Select
    End Function

    ''' <summary>
    ''' Index 0 of Details; for example, Documents gives "Documents" here while LegacyDisplayName
    ''' gives "My Documents".
    ''' </summary>
    Public Shared Function DisplayName(Folder As KnownFolder) As String
        Return Details(Folder)(0)
    End Function

    ''' <summary>
    ''' "VIRTUAL" (no path in the file system), "FIXED", "COMMON" (all users) or "PERUSER".
    ''' </summary>
    Public Shared Function FolderType(Folder As KnownFolder) As String
        ' FolderPath compares this value with "VIRTUAL" to decide whether to call
        ' Environment.GetFolderPath at all.
        Return Details(Folder)(1)
    End Function

    Public Shared Function LegacyDisplayName(Folder As KnownFolder) As String
        Return Details(Folder)(2)
    End Function

    ''' <summary>
    ''' Empty for a virtual folder, which had no path either.
    ''' </summary>
    Public Shared Function LegacyDefaultPath(Folder As KnownFolder) As String
        ' Index 3; for example, Music gives "%USERPROFILE%\My Documents\My Music". A caller that
        ' needs a real path must expand the variables itself.
        Return Details(Folder)(3)
    End Function

    ''' <summary>
    ''' The folder's path where it exists; throws PathNotFoundException when it has none.
    ''' </summary>
    Public Shared Function GetPath(Folder As KnownFolder) As String
        ' With SpecialFolderOption.None, GetFolderPath returns an empty string for a folder that
        ' is not on disk, and FolderPath turns that into PathNotFoundException.
        Return FolderPath(Folder, Environment.SpecialFolderOption.None)
    End Function

    ''' <summary>
    ''' The folder's path whether or not it exists yet; throws PathNotFoundException when it has
    ''' none.
    ''' </summary>
    Public Shared Function GetDefaultPath(Folder As KnownFolder) As String
        ' DoNotVerify returns the path without checking the disk, so this can succeed for a folder
        ' where GetPath throws.
        Return FolderPath(Folder, Environment.SpecialFolderOption.DoNotVerify)
    End Function

    Private Shared Function FolderPath(Folder As KnownFolder, Options As Environment.SpecialFolderOption) As String
        Dim Path As String = ""
        ' Path stays "" for a virtual folder, so ComputerFolder and RecycleBinFolder always reach
        ' the throw below without GetFolderPath being called.
        If FolderType(Folder) <> "VIRTUAL" Then Path = Environment.GetFolderPath(CType(Folder, Environment.SpecialFolder), Options)
        ' One check covers both causes of an empty path; for example, ComputerFolder gives the
        ' message "No path was found for the folder ComputerFolder."
        If Path = "" Then Throw New PathNotFoundException("No path was found for the folder " & Folder.ToString & ".")
        Return Path
    End Function

End Class

''' <summary>
''' Thrown by KnownFolders.GetPath and GetDefaultPath for a folder that has no path.
''' </summary>
Public Class PathNotFoundException
    Inherits Exception

    ''' <summary>
    ''' Passes the message straight to Exception. There is no parameterless or inner-exception
    ''' constructor, so every throw must supply its own text.
    ''' </summary>
    Public Sub New(Message As String)
        MyBase.New(Message)
    End Sub

End Class
