Partial Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    Private WithEvents lblBIOSSMBIOSVersion As Label
    Private WithEvents lblBIOSVersionBIOS As Label
    Private WithEvents lblBIOSSMBIOSPresent As Label
    Private WithEvents lblBIOSReleaseDate As Label
    Private WithEvents lblBIOSModel As Label
    Private WithEvents lblBIOSManufacturer As Label
End Class
