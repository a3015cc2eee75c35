<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplashScreen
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
        Me.picBrandingHeader = New System.Windows.Forms.PictureBox()
        Me.picBrandingAnimation = New System.Windows.Forms.PictureBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        CType(Me.picBrandingHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBrandingAnimation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picBrandingHeader
        '
        Me.picBrandingHeader.Image = Global.ObreLia.My.Resources.Branding_Resources.Branding_Header
        Me.picBrandingHeader.Location = New System.Drawing.Point(0, 0)
        Me.picBrandingHeader.Name = "picBrandingHeader"
        Me.picBrandingHeader.Size = New System.Drawing.Size(480, 120)
        Me.picBrandingHeader.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picBrandingHeader.TabIndex = 0
        Me.picBrandingHeader.TabStop = False
        '
        'picBrandingAnimation
        '
        Me.picBrandingAnimation.Image = Global.ObreLia.My.Resources.Branding_Resources.Branding_Animation
        Me.picBrandingAnimation.Location = New System.Drawing.Point(208, 130)
        Me.picBrandingAnimation.Name = "picBrandingAnimation"
        Me.picBrandingAnimation.Size = New System.Drawing.Size(64, 64)
        Me.picBrandingAnimation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picBrandingAnimation.TabIndex = 1
        Me.picBrandingAnimation.TabStop = False
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(0, 204)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(480, 24)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(480, 240)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.picBrandingAnimation)
        Me.Controls.Add(Me.picBrandingHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.picBrandingHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBrandingAnimation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picBrandingHeader As PictureBox
    Friend WithEvents picBrandingAnimation As PictureBox
    Friend WithEvents lblVersion As Label
End Class
