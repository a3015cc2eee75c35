''' <summary>
''' Splash screen: the branding header and the version. Form_Load shows it while the tabs load and
''' the main form's TimerSplashScreen closes it; Help - Display Splash Screen shows it modally with
''' blnSplashDoNotAnimate True, and a click on it then closes it.
''' </summary>
Public Class frmSplashScreen

    ' While False the branding animation plays under the header.
    Public blnSplashDoNotAnimate As Boolean

    Private Sub frmSplashScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        picBrandingAnimation.Visible = Not blnSplashDoNotAnimate
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    ' Only the modal display waits for the user; the startup display is closed by the timer.
    Private Sub frmSplashScreen_Click(sender As Object, e As EventArgs) Handles MyBase.Click, picBrandingHeader.Click, picBrandingAnimation.Click, lblVersion.Click
        If Me.Modal = True Then
            Me.Close()
        End If
    End Sub

End Class
