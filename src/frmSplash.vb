''' <summary>
''' Úvodní obrazovka, kterou ukazuje My.Application před hlavním oknem: logo a název aplikace.
''' </summary>
Public Class frmSplash
    Inherits System.Windows.Forms.Form

    Friend WithEvents panelLogo As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label

    Public Sub New()
        Me.panelLogo = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        ' Zoom scales the logo to fit the 120 by 120 panel and keeps its proportions.
        Me.panelLogo.BackgroundImage = My.Resources.Resources.Logo
        Me.panelLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.panelLogo.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelLogo.Size = New System.Drawing.Size(120, 120)
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Text = CSTRING_APP_TITLE
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientSize = New System.Drawing.Size(460, 120)
        ' The order matters: the label is added first, so it stays ahead in z-order and docking
        ' lays out the Left panel first. The Fill label then takes the remaining 460 minus 120,
        ' that is 340 pixels.
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.panelLogo)
        ' With no border or caption bar and no taskbar button, only the logo and the title show.
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = CSTRING_APP_TITLE
    End Sub
End Class
