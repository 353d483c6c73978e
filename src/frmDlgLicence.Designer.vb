<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDlgLicence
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDlgLicence))
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.lblMail = New DevComponents.DotNetBar.LabelX()
        Me.lblTelefon = New DevComponents.DotNetBar.LabelX()
        Me.lblCompany = New DevComponents.DotNetBar.LabelX()
        Me.lblName = New DevComponents.DotNetBar.LabelX()
        Me.panelCode = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.panelUser = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.lblVolitelne = New DevComponents.DotNetBar.LabelX()
        Me.lblPovinne = New DevComponents.DotNetBar.LabelX()
        Me.btnFromFile = New DevComponents.DotNetBar.ButtonX()
        Me.btnStorno = New DevComponents.DotNetBar.ButtonX()
        Me.btnOK = New DevComponents.DotNetBar.ButtonX()
        Me.txtName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtCompany = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtPhone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtMail = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtKey = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(1, 183)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(343, 20)
        Me.LabelX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = ">>> V případě potřeby kontaktujte podporu produktu . <<<"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblMail
        '
        Me.lblMail.AutoSize = True
        '
        '
        '
        Me.lblMail.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblMail.Location = New System.Drawing.Point(31, 126)
        Me.lblMail.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(45, 17)
        Me.lblMail.TabIndex = 0
        Me.lblMail.Text = "E-mail **"
        '
        'lblTelefon
        '
        Me.lblTelefon.AutoSize = True
        '
        '
        '
        Me.lblTelefon.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTelefon.Location = New System.Drawing.Point(31, 102)
        Me.lblTelefon.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.Size = New System.Drawing.Size(51, 17)
        Me.lblTelefon.TabIndex = 0
        Me.lblTelefon.Text = "Telefon **"
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        '
        '
        '
        Me.lblCompany.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblCompany.Location = New System.Drawing.Point(31, 79)
        Me.lblCompany.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(63, 17)
        Me.lblCompany.TabIndex = 0
        Me.lblCompany.Text = "Společnost *"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        '
        '
        '
        Me.lblName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblName.Location = New System.Drawing.Point(31, 57)
        Me.lblName.Margin = New System.Windows.Forms.Padding(0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(42, 17)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Jméno *"
        '
        'panelCode
        '
        Me.panelCode.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelCode.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.panelCode.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelCode.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelCode.Location = New System.Drawing.Point(31, 151)
        Me.panelCode.Margin = New System.Windows.Forms.Padding(0)
        Me.panelCode.Name = "panelCode"
        Me.panelCode.Size = New System.Drawing.Size(280, 30)
        '
        '
        '
        Me.panelCode.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelCode.Style.BackColorGradientAngle = 90
        Me.panelCode.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelCode.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelCode.Style.BorderBottomWidth = 1
        Me.panelCode.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelCode.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelCode.Style.BorderLeftWidth = 1
        Me.panelCode.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelCode.Style.BorderRightWidth = 1
        Me.panelCode.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelCode.Style.BorderTopWidth = 1
        Me.panelCode.Style.CornerDiameter = 4
        Me.panelCode.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelCode.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelCode.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelCode.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.panelCode.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.panelCode.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelCode.TabIndex = 0
        Me.panelCode.Text = "Aktivační kód *"
        '
        'panelUser
        '
        Me.panelUser.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelUser.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.panelUser.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelUser.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelUser.Location = New System.Drawing.Point(31, 12)
        Me.panelUser.Margin = New System.Windows.Forms.Padding(0)
        Me.panelUser.Name = "panelUser"
        Me.panelUser.Size = New System.Drawing.Size(280, 30)
        '
        '
        '
        Me.panelUser.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelUser.Style.BackColorGradientAngle = 90
        Me.panelUser.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelUser.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelUser.Style.BorderBottomWidth = 1
        Me.panelUser.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelUser.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelUser.Style.BorderLeftWidth = 1
        Me.panelUser.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelUser.Style.BorderRightWidth = 1
        Me.panelUser.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelUser.Style.BorderTopWidth = 1
        Me.panelUser.Style.CornerDiameter = 4
        Me.panelUser.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelUser.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelUser.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelUser.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.panelUser.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.panelUser.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelUser.TabIndex = 0
        Me.panelUser.Text = "Informace o uživateli"
        '
        'lblVolitelne
        '
        Me.lblVolitelne.AutoSize = True
        '
        '
        '
        Me.lblVolitelne.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblVolitelne.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVolitelne.Location = New System.Drawing.Point(131, 274)
        Me.lblVolitelne.Margin = New System.Windows.Forms.Padding(0)
        Me.lblVolitelne.Name = "lblVolitelne"
        Me.lblVolitelne.Size = New System.Drawing.Size(60, 17)
        Me.lblVolitelne.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblVolitelne.TabIndex = 0
        Me.lblVolitelne.Text = "** volitelné"
        '
        'lblPovinne
        '
        Me.lblPovinne.AutoSize = True
        '
        '
        '
        Me.lblPovinne.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblPovinne.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPovinne.Location = New System.Drawing.Point(31, 274)
        Me.lblPovinne.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPovinne.Name = "lblPovinne"
        Me.lblPovinne.Size = New System.Drawing.Size(46, 17)
        Me.lblPovinne.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.lblPovinne.TabIndex = 0
        Me.lblPovinne.Text = "* poviné"
        '
        'btnFromFile
        '
        Me.btnFromFile.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnFromFile.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnFromFile.Location = New System.Drawing.Point(31, 241)
        Me.btnFromFile.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFromFile.Name = "btnFromFile"
        Me.btnFromFile.Size = New System.Drawing.Size(80, 25)
        Me.btnFromFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnFromFile.TabIndex = 8
        Me.btnFromFile.Text = "Ze souboru"
        '
        'btnStorno
        '
        Me.btnStorno.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnStorno.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnStorno.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnStorno.Location = New System.Drawing.Point(131, 241)
        Me.btnStorno.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStorno.Name = "btnStorno"
        Me.btnStorno.Size = New System.Drawing.Size(80, 25)
        Me.btnStorno.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnStorno.TabIndex = 7
        Me.btnStorno.Text = "Storno"
        '
        'btnOK
        '
        Me.btnOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOK.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnOK.Location = New System.Drawing.Point(231, 241)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        '
        'txtName
        '
        '
        '
        '
        Me.txtName.Border.Class = "TextBoxBorder"
        Me.txtName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtName.Location = New System.Drawing.Point(111, 51)
        Me.txtName.Margin = New System.Windows.Forms.Padding(0)
        Me.txtName.Name = "txtName"
        Me.txtName.PreventEnterBeep = True
        Me.txtName.Size = New System.Drawing.Size(200, 22)
        Me.txtName.TabIndex = 1
        '
        'txtCompany
        '
        '
        '
        '
        Me.txtCompany.Border.Class = "TextBoxBorder"
        Me.txtCompany.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCompany.Location = New System.Drawing.Point(111, 74)
        Me.txtCompany.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.PreventEnterBeep = True
        Me.txtCompany.Size = New System.Drawing.Size(200, 22)
        Me.txtCompany.TabIndex = 2
        '
        'txtPhone
        '
        '
        '
        '
        Me.txtPhone.Border.Class = "TextBoxBorder"
        Me.txtPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPhone.Location = New System.Drawing.Point(111, 97)
        Me.txtPhone.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.PreventEnterBeep = True
        Me.txtPhone.Size = New System.Drawing.Size(200, 22)
        Me.txtPhone.TabIndex = 3
        '
        'txtMail
        '
        '
        '
        '
        Me.txtMail.Border.Class = "TextBoxBorder"
        Me.txtMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMail.Location = New System.Drawing.Point(111, 120)
        Me.txtMail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.PreventEnterBeep = True
        Me.txtMail.Size = New System.Drawing.Size(200, 22)
        Me.txtMail.TabIndex = 4
        '
        'txtKey
        '
        '
        '
        '
        Me.txtKey.Border.Class = "TextBoxBorder"
        Me.txtKey.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtKey.Location = New System.Drawing.Point(31, 207)
        Me.txtKey.Margin = New System.Windows.Forms.Padding(0)
        Me.txtKey.Name = "txtKey"
        Me.txtKey.PreventEnterBeep = True
        Me.txtKey.Size = New System.Drawing.Size(280, 22)
        Me.txtKey.TabIndex = 5
        Me.txtKey.UseSystemPasswordChar = True
        '
        'frmDlgLicence
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnStorno
        Me.ClientSize = New System.Drawing.Size(344, 302)
        Me.Controls.Add(Me.txtKey)
        Me.Controls.Add(Me.txtMail)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.lblMail)
        Me.Controls.Add(Me.lblTelefon)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.panelCode)
        Me.Controls.Add(Me.panelUser)
        Me.Controls.Add(Me.lblVolitelne)
        Me.Controls.Add(Me.lblPovinne)
        Me.Controls.Add(Me.btnFromFile)
        Me.Controls.Add(Me.btnStorno)
        Me.Controls.Add(Me.btnOK)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDlgLicence"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Informace o licenci"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblMail As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblTelefon As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblCompany As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName As DevComponents.DotNetBar.LabelX
    Friend WithEvents panelCode As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents panelUser As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents lblVolitelne As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPovinne As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnFromFile As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnStorno As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtCompany As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtPhone As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtMail As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtKey As DevComponents.DotNetBar.Controls.TextBoxX
End Class
