Partial Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    Private WithEvents lblQuatnernaryScreenWorkingArea As System.Windows.Forms.Label
    Private WithEvents lblQuatnernaryScreenDimensions As System.Windows.Forms.Label
    Private WithEvents lblTertiaryScreenWorkingArea As System.Windows.Forms.Label
    Private WithEvents lblTertiaryScreenDimensions As System.Windows.Forms.Label
    Private WithEvents lblSecondaryScreenWorkingArea As System.Windows.Forms.Label
    Private WithEvents lblSecondaryScreenDimensions As System.Windows.Forms.Label
    Private WithEvents lblPrimaryScreenWorkingArea As System.Windows.Forms.Label
    Private WithEvents lblPrimaryScreenDimensions As System.Windows.Forms.Label
    Private WithEvents lblNumberControllers As System.Windows.Forms.Label
    Private WithEvents lblNumberOfScreens As System.Windows.Forms.Label
End Class
