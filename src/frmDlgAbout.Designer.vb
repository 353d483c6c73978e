<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDlgAbout
    Inherits DevComponents.DotNetBar.OfficeForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDlgAbout))
        Me.lblMobil = New DevComponents.DotNetBar.LabelX()
        Me.lblCompany = New DevComponents.DotNetBar.LabelX()
        Me.lblDescription = New DevComponents.DotNetBar.LabelX()
        Me.lblCopyright = New DevComponents.DotNetBar.LabelX()
        Me.lblDoba = New DevComponents.DotNetBar.LabelX()
        Me.lblMail = New DevComponents.DotNetBar.LabelX()
        Me.lblWeb = New DevComponents.DotNetBar.LabelX()
        Me.lblTel = New DevComponents.DotNetBar.LabelX()
        Me.lblAdress = New DevComponents.DotNetBar.LabelX()
        Me.lblAgentura = New DevComponents.DotNetBar.LabelX()
        Me.lblProdukt = New DevComponents.DotNetBar.LabelX()
        Me.panelPodpora = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.panelProdukt = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.btnOK = New DevComponents.DotNetBar.ButtonX()
        Me.panelLogo = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'lblMobil
        '
        Me.lblMobil.AutoSize = True
        '
        '
        '
        Me.lblMobil.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMobil.Location = New System.Drawing.Point(369, 233)
        Me.lblMobil.Name = "lblMobil"
        Me.lblMobil.Size = New System.Drawing.Size(90, 17)
        Me.lblMobil.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblMobil.TabIndex = 0
        Me.lblMobil.Text = "+420 555 010 101"
        '
        'lblCompany
        '
        '
        '
        '
        Me.lblCompany.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblCompany.Location = New System.Drawing.Point(169, 95)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(290, 20)
        Me.lblCompany.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblCompany.TabIndex = 0
        Me.lblCompany.Text = "Company"
        Me.lblCompany.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblDescription
        '
        '
        '
        '
        Me.lblDescription.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDescription.Location = New System.Drawing.Point(169, 70)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(290, 20)
        Me.lblDescription.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblDescription.TabIndex = 0
        Me.lblDescription.Text = "Description"
        Me.lblDescription.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblCopyright
        '
        '
        '
        '
        Me.lblCopyright.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblCopyright.Location = New System.Drawing.Point(169, 121)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(290, 20)
        Me.lblCopyright.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblCopyright.TabIndex = 0
        Me.lblCopyright.Text = "Copyright"
        Me.lblCopyright.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblDoba
        '
        Me.lblDoba.AutoSize = True
        '
        '
        '
        Me.lblDoba.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDoba.Location = New System.Drawing.Point(356, 260)
        Me.lblDoba.Name = "lblDoba"
        Me.lblDoba.Size = New System.Drawing.Size(103, 17)
        Me.lblDoba.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblDoba.TabIndex = 0
        Me.lblDoba.Text = "Po - Pá 08.00 - 16.00"
        Me.lblDoba.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblMail
        '
        Me.lblMail.AutoSize = True
        '
        '
        '
        Me.lblMail.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMail.Location = New System.Drawing.Point(189, 235)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(148, 17)
        Me.lblMail.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblMail.TabIndex = 0
        Me.lblMail.Text = "e-mail : podpora@firma.example"
        Me.lblMail.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblWeb
        '
        Me.lblWeb.AutoSize = True
        '
        '
        '
        Me.lblWeb.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblWeb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWeb.Location = New System.Drawing.Point(189, 260)
        Me.lblWeb.Name = "lblWeb"
        Me.lblWeb.Size = New System.Drawing.Size(148, 17)
        Me.lblWeb.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblWeb.TabIndex = 0
        Me.lblWeb.Text = "web : http://www.firma.example"
        '
        'lblTel
        '
        Me.lblTel.AutoSize = True
        '
        '
        '
        Me.lblTel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTel.Location = New System.Drawing.Point(348, 210)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(111, 17)
        Me.lblTel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblTel.TabIndex = 0
        Me.lblTel.Text = "tel : +420 555 010 102"
        '
        'lblAdress
        '
        Me.lblAdress.AutoSize = True
        '
        '
        '
        Me.lblAdress.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAdress.Location = New System.Drawing.Point(189, 210)
        Me.lblAdress.Name = "lblAdress"
        Me.lblAdress.Size = New System.Drawing.Size(131, 17)
        Me.lblAdress.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblAdress.TabIndex = 0
        Me.lblAdress.Text = "100 00, Městečko - Sever"
        '
        'lblAgentura
        '
        '
        '
        '
        Me.lblAgentura.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAgentura.Location = New System.Drawing.Point(169, 185)
        Me.lblAgentura.Name = "lblAgentura"
        Me.lblAgentura.Size = New System.Drawing.Size(290, 17)
        Me.lblAgentura.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblAgentura.TabIndex = 0
        Me.lblAgentura.Text = "Agentura  VZOR SERVIS s.r.o.  ul. Ukázková 1/1"
        Me.lblAgentura.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lblAgentura.WordWrap = True
        '
        'lblProdukt
        '
        '
        '
        '
        Me.lblProdukt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblProdukt.Location = New System.Drawing.Point(169, 45)
        Me.lblProdukt.Name = "lblProdukt"
        Me.lblProdukt.Size = New System.Drawing.Size(290, 20)
        Me.lblProdukt.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblProdukt.TabIndex = 0
        Me.lblProdukt.Text = "Product"
        Me.lblProdukt.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'panelPodpora
        '
        '
        '
        '
        Me.panelPodpora.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelPodpora.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.panelPodpora.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelPodpora.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelPodpora.Location = New System.Drawing.Point(169, 150)
        Me.panelPodpora.Name = "panelPodpora"
        Me.panelPodpora.Size = New System.Drawing.Size(290, 30)
        '
        '
        '
        Me.panelPodpora.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelPodpora.Style.BackColorGradientAngle = 90
        Me.panelPodpora.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelPodpora.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelPodpora.Style.BorderBottomWidth = 1
        Me.panelPodpora.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelPodpora.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelPodpora.Style.BorderLeftWidth = 1
        Me.panelPodpora.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelPodpora.Style.BorderRightWidth = 1
        Me.panelPodpora.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelPodpora.Style.BorderTopWidth = 1
        Me.panelPodpora.Style.CornerDiameter = 4
        Me.panelPodpora.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelPodpora.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelPodpora.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.panelPodpora.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.panelPodpora.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.panelPodpora.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelPodpora.TabIndex = 0
        Me.panelPodpora.Text = "Informace o podpoře"
        '
        'panelProdukt
        '
        '
        '
        '
        Me.panelProdukt.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelProdukt.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.panelProdukt.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelProdukt.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelProdukt.Location = New System.Drawing.Point(169, 12)
        Me.panelProdukt.Name = "panelProdukt"
        Me.panelProdukt.Size = New System.Drawing.Size(290, 30)
        '
        '
        '
        Me.panelProdukt.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelProdukt.Style.BackColorGradientAngle = 90
        Me.panelProdukt.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelProdukt.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelProdukt.Style.BorderBottomWidth = 1
        Me.panelProdukt.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelProdukt.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelProdukt.Style.BorderLeftWidth = 1
        Me.panelProdukt.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelProdukt.Style.BorderRightWidth = 1
        Me.panelProdukt.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelProdukt.Style.BorderTopWidth = 1
        Me.panelProdukt.Style.CornerDiameter = 4
        Me.panelProdukt.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelProdukt.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelProdukt.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.panelProdukt.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.panelProdukt.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.panelProdukt.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelProdukt.TabIndex = 0
        Me.panelProdukt.Text = "Informace o produktu"
        '
        'btnOK
        '
        Me.btnOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(379, 286)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'panelLogo
        '
        Me.panelLogo.BackgroundImage = My.Resources.Resources.Iris
        Me.panelLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panelLogo.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelLogo.Location = New System.Drawing.Point(0, 0)
        Me.panelLogo.Name = "panelLogo"
        Me.panelLogo.Size = New System.Drawing.Size(132, 322)
        Me.panelLogo.TabIndex = 17
        '
        'frmDlgAbout
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(494, 322)
        Me.Controls.Add(Me.lblMobil)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblDoba)
        Me.Controls.Add(Me.lblMail)
        Me.Controls.Add(Me.lblWeb)
        Me.Controls.Add(Me.lblTel)
        Me.Controls.Add(Me.lblAdress)
        Me.Controls.Add(Me.lblAgentura)
        Me.Controls.Add(Me.lblProdukt)
        Me.Controls.Add(Me.panelPodpora)
        Me.Controls.Add(Me.panelProdukt)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.panelLogo)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDlgAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "O aplikaci"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMobil As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblCompany As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDescription As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblCopyright As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblDoba As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblMail As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblWeb As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblTel As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblAdress As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblAgentura As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProdukt As DevComponents.DotNetBar.LabelX
    Friend WithEvents panelPodpora As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents panelProdukt As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents btnOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents panelLogo As System.Windows.Forms.Panel

End Class
