Partial Class frmDlgFakturace
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDlgFakturace))
        Me.tabClient = New DevComponents.DotNetBar.SuperTabControl()
        Me.tabPanelFaktura = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.panelFaktura = New DevComponents.DotNetBar.PanelEx()
        Me.btnFSave = New DevComponents.DotNetBar.ButtonX()
        Me.lblFInfo = New DevComponents.DotNetBar.LabelX()
        Me.btnFClear = New DevComponents.DotNetBar.ButtonX()
        Me.btnFOK = New DevComponents.DotNetBar.ButtonX()
        Me.lblFNote = New DevComponents.DotNetBar.LabelX()
        Me.txtFNote = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFText = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblFText = New DevComponents.DotNetBar.LabelX()
        Me.lblFDPH = New DevComponents.DotNetBar.LabelX()
        Me.udFSleva = New DevComponents.Editors.IntegerInput()
        Me.udFDPH = New DevComponents.Editors.DoubleInput()
        Me.cbFUhrada = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.itemNone = New DevComponents.Editors.ComboItem()
        Me.itemInkaso = New DevComponents.Editors.ComboItem()
        Me.itemHotovost = New DevComponents.Editors.ComboItem()
        Me.itemPrevod = New DevComponents.Editors.ComboItem()
        Me.itemSek = New DevComponents.Editors.ComboItem()
        Me.lblFSleva = New DevComponents.DotNetBar.LabelX()
        Me.lblFUhrada = New DevComponents.DotNetBar.LabelX()
        Me.dtpFPlneni = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtpFSplatnost = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtpFVystaveni = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.lblFPlneni = New DevComponents.DotNetBar.LabelX()
        Me.lblFSplatnost = New DevComponents.DotNetBar.LabelX()
        Me.lblFVystaveni = New DevComponents.DotNetBar.LabelX()
        Me.txtFObjednavka = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFSmlouva = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFFaktura = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblFObjednavka = New DevComponents.DotNetBar.LabelX()
        Me.lblFSmlouva = New DevComponents.DotNetBar.LabelX()
        Me.lblFFaktura = New DevComponents.DotNetBar.LabelX()
        Me.panelFBase = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.tabItemFaktura = New DevComponents.DotNetBar.SuperTabItem()
        Me.tabPanelDOD = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.panelDOD = New DevComponents.DotNetBar.PanelEx()
        Me.btnDSave = New DevComponents.DotNetBar.ButtonX()
        Me.btnDOK = New DevComponents.DotNetBar.ButtonX()
        Me.btnDClear = New DevComponents.DotNetBar.ButtonX()
        Me.txtDSymbolSpecial = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblDInfo = New DevComponents.DotNetBar.LabelX()
        Me.txtDSymbolConst = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDBanka = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDMail = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDDIC = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDICO = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDPhone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDAddress = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblDSymbolSpecial = New DevComponents.DotNetBar.LabelX()
        Me.lblDSymbolConst = New DevComponents.DotNetBar.LabelX()
        Me.lblDBanka = New DevComponents.DotNetBar.LabelX()
        Me.lblDMail = New DevComponents.DotNetBar.LabelX()
        Me.lblDPhone = New DevComponents.DotNetBar.LabelX()
        Me.lblDDIC = New DevComponents.DotNetBar.LabelX()
        Me.lblDICO = New DevComponents.DotNetBar.LabelX()
        Me.lblDAddress = New DevComponents.DotNetBar.LabelX()
        Me.lblDName = New DevComponents.DotNetBar.LabelX()
        Me.panelDBase = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.tabItemDOD = New DevComponents.DotNetBar.SuperTabItem()
        Me.tabPanelODB = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.panelODB = New DevComponents.DotNetBar.PanelEx()
        Me.btnOSave = New DevComponents.DotNetBar.ButtonX()
        Me.txtOObjekt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOMail = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtODIC = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOICO = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOPhone = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOAddress = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtOName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.dtpOOD = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtpODO = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.btnODPH = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.lblOInfo = New DevComponents.DotNetBar.LabelX()
        Me.lblOObdobi_2 = New DevComponents.DotNetBar.LabelX()
        Me.lblOObdobi_1 = New DevComponents.DotNetBar.LabelX()
        Me.lblOObjekt = New DevComponents.DotNetBar.LabelX()
        Me.lblOMail = New DevComponents.DotNetBar.LabelX()
        Me.lblOPhome = New DevComponents.DotNetBar.LabelX()
        Me.lblODIC = New DevComponents.DotNetBar.LabelX()
        Me.lblOICO = New DevComponents.DotNetBar.LabelX()
        Me.lblOAddress = New DevComponents.DotNetBar.LabelX()
        Me.lblOName = New DevComponents.DotNetBar.LabelX()
        Me.panelOObjekt = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.panelOBase = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.btnOClear = New DevComponents.DotNetBar.ButtonX()
        Me.btnOOK = New DevComponents.DotNetBar.ButtonX()
        Me.tabItemODB = New DevComponents.DotNetBar.SuperTabItem()
        Me.statusBar = New DevComponents.DotNetBar.Bar()
        Me.lblIris = New DevComponents.DotNetBar.LabelItem()
        Me.lblDEvidence = New DevComponents.DotNetBar.LabelX()
        Me.txtDEvidence = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.panelDBanka = New DevComponents.DotNetBar.Controls.GroupPanel()
        CType(Me.tabClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabClient.SuspendLayout()
        Me.tabPanelFaktura.SuspendLayout()
        Me.panelFaktura.SuspendLayout()
        CType(Me.udFSleva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udFDPH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFPlneni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFSplatnost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFVystaveni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPanelDOD.SuspendLayout()
        Me.panelDOD.SuspendLayout()
        Me.tabPanelODB.SuspendLayout()
        Me.panelODB.SuspendLayout()
        CType(Me.dtpOOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpODO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statusBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabClient
        '
        Me.tabClient.ControlBox.CloseBox.Name = ""
        Me.tabClient.ControlBox.MenuBox.Name = ""
        Me.tabClient.ControlBox.Name = ""
        Me.tabClient.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.tabClient.ControlBox.MenuBox, Me.tabClient.ControlBox.CloseBox})
        Me.tabClient.Controls.Add(Me.tabPanelDOD)
        Me.tabClient.Controls.Add(Me.tabPanelFaktura)
        Me.tabClient.Controls.Add(Me.tabPanelODB)
        Me.tabClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabClient.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabClient.Location = New System.Drawing.Point(0, 0)
        Me.tabClient.Margin = New System.Windows.Forms.Padding(0)
        Me.tabClient.Name = "tabClient"
        Me.tabClient.ReorderTabsEnabled = True
        Me.tabClient.SelectedTabFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabClient.SelectedTabIndex = 0
        Me.tabClient.Size = New System.Drawing.Size(514, 337)
        Me.tabClient.TabFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabClient.TabIndex = 0
        Me.tabClient.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.tabItemDOD, Me.tabItemODB, Me.tabItemFaktura})
        Me.tabClient.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        '
        'tabPanelFaktura
        '
        Me.tabPanelFaktura.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.tabPanelFaktura.Controls.Add(Me.panelFaktura)
        Me.tabPanelFaktura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPanelFaktura.Location = New System.Drawing.Point(0, 26)
        Me.tabPanelFaktura.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPanelFaktura.Name = "tabPanelFaktura"
        Me.tabPanelFaktura.Size = New System.Drawing.Size(514, 311)
        Me.tabPanelFaktura.TabIndex = 0
        Me.tabPanelFaktura.TabItem = Me.tabItemFaktura
        '
        'panelFaktura
        '
        Me.panelFaktura.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelFaktura.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.panelFaktura.Controls.Add(Me.btnFSave)
        Me.panelFaktura.Controls.Add(Me.lblFInfo)
        Me.panelFaktura.Controls.Add(Me.btnFClear)
        Me.panelFaktura.Controls.Add(Me.btnFOK)
        Me.panelFaktura.Controls.Add(Me.lblFNote)
        Me.panelFaktura.Controls.Add(Me.txtFNote)
        Me.panelFaktura.Controls.Add(Me.txtFText)
        Me.panelFaktura.Controls.Add(Me.lblFText)
        Me.panelFaktura.Controls.Add(Me.lblFDPH)
        Me.panelFaktura.Controls.Add(Me.udFSleva)
        Me.panelFaktura.Controls.Add(Me.udFDPH)
        Me.panelFaktura.Controls.Add(Me.cbFUhrada)
        Me.panelFaktura.Controls.Add(Me.lblFSleva)
        Me.panelFaktura.Controls.Add(Me.lblFUhrada)
        Me.panelFaktura.Controls.Add(Me.dtpFPlneni)
        Me.panelFaktura.Controls.Add(Me.dtpFSplatnost)
        Me.panelFaktura.Controls.Add(Me.dtpFVystaveni)
        Me.panelFaktura.Controls.Add(Me.lblFPlneni)
        Me.panelFaktura.Controls.Add(Me.lblFSplatnost)
        Me.panelFaktura.Controls.Add(Me.lblFVystaveni)
        Me.panelFaktura.Controls.Add(Me.txtFObjednavka)
        Me.panelFaktura.Controls.Add(Me.txtFSmlouva)
        Me.panelFaktura.Controls.Add(Me.txtFFaktura)
        Me.panelFaktura.Controls.Add(Me.lblFObjednavka)
        Me.panelFaktura.Controls.Add(Me.lblFSmlouva)
        Me.panelFaktura.Controls.Add(Me.lblFFaktura)
        Me.panelFaktura.Controls.Add(Me.panelFBase)
        Me.panelFaktura.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelFaktura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelFaktura.Location = New System.Drawing.Point(0, 0)
        Me.panelFaktura.Margin = New System.Windows.Forms.Padding(0)
        Me.panelFaktura.Name = "panelFaktura"
        Me.panelFaktura.Size = New System.Drawing.Size(514, 311)
        Me.panelFaktura.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.panelFaktura.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelFaktura.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelFaktura.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.panelFaktura.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelFaktura.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelFaktura.Style.GradientAngle = 90
        Me.panelFaktura.TabIndex = 0
        '
        'btnFSave
        '
        Me.btnFSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnFSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnFSave.Location = New System.Drawing.Point(265, 245)
        Me.btnFSave.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFSave.Name = "btnFSave"
        Me.btnFSave.Size = New System.Drawing.Size(80, 25)
        Me.btnFSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnFSave.TabIndex = 39
        Me.btnFSave.Text = "Uložit"
        '
        'lblFInfo
        '
        Me.lblFInfo.AutoSize = True
        Me.lblFInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFInfo.Location = New System.Drawing.Point(32, 250)
        Me.lblFInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFInfo.Name = "lblFInfo"
        Me.lblFInfo.Size = New System.Drawing.Size(46, 17)
        Me.lblFInfo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFInfo.TabIndex = 0
        Me.lblFInfo.Text = "* poviné"
        '
        'btnFClear
        '
        Me.btnFClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnFClear.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnFClear.Location = New System.Drawing.Point(118, 245)
        Me.btnFClear.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFClear.Name = "btnFClear"
        Me.btnFClear.Size = New System.Drawing.Size(80, 25)
        Me.btnFClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnFClear.TabIndex = 40
        Me.btnFClear.Text = "Vymazat"
        '
        'btnFOK
        '
        Me.btnFOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnFOK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnFOK.Location = New System.Drawing.Point(405, 245)
        Me.btnFOK.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFOK.Name = "btnFOK"
        Me.btnFOK.Size = New System.Drawing.Size(80, 25)
        Me.btnFOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnFOK.TabIndex = 38
        Me.btnFOK.Text = "Zavřít"
        '
        'lblFNote
        '
        Me.lblFNote.AutoSize = True
        Me.lblFNote.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFNote.Location = New System.Drawing.Point(32, 190)
        Me.lblFNote.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFNote.Name = "lblFNote"
        Me.lblFNote.Size = New System.Drawing.Size(52, 17)
        Me.lblFNote.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFNote.TabIndex = 0
        Me.lblFNote.Text = "Poznámka"
        '
        'txtFNote
        '
        Me.txtFNote.Border.Class = "TextBoxBorder"
        Me.txtFNote.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFNote.Location = New System.Drawing.Point(118, 190)
        Me.txtFNote.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFNote.Multiline = True
        Me.txtFNote.Name = "txtFNote"
        Me.txtFNote.PreventEnterBeep = True
        Me.txtFNote.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtFNote.Size = New System.Drawing.Size(367, 44)
        Me.txtFNote.TabIndex = 37
        '
        'txtFText
        '
        Me.txtFText.Border.Class = "TextBoxBorder"
        Me.txtFText.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFText.Location = New System.Drawing.Point(118, 145)
        Me.txtFText.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFText.Multiline = True
        Me.txtFText.Name = "txtFText"
        Me.txtFText.PreventEnterBeep = True
        Me.txtFText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtFText.Size = New System.Drawing.Size(368, 44)
        Me.txtFText.TabIndex = 36
        '
        'lblFText
        '
        Me.lblFText.AutoSize = True
        Me.lblFText.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFText.Location = New System.Drawing.Point(32, 148)
        Me.lblFText.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFText.Name = "lblFText"
        Me.lblFText.Size = New System.Drawing.Size(23, 17)
        Me.lblFText.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFText.TabIndex = 0
        Me.lblFText.Text = "Text"
        '
        'lblFDPH
        '
        Me.lblFDPH.AutoSize = True
        Me.lblFDPH.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFDPH.Location = New System.Drawing.Point(170, 125)
        Me.lblFDPH.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFDPH.Name = "lblFDPH"
        Me.lblFDPH.Size = New System.Drawing.Size(24, 17)
        Me.lblFDPH.TabIndex = 19
        Me.lblFDPH.Text = "DPH"
        '
        'udFSleva
        '
        Me.udFSleva.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.udFSleva.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.udFSleva.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.udFSleva.Location = New System.Drawing.Point(118, 122)
        Me.udFSleva.Margin = New System.Windows.Forms.Padding(0)
        Me.udFSleva.MaxValue = 100
        Me.udFSleva.MinValue = 0
        Me.udFSleva.Name = "udFSleva"
        Me.udFSleva.ShowUpDown = True
        Me.udFSleva.Size = New System.Drawing.Size(45, 22)
        Me.udFSleva.TabIndex = 33
        '
        'udFDPH
        '
        Me.udFDPH.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.udFDPH.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.udFDPH.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.udFDPH.DisplayFormat = "0.0"
        Me.udFDPH.Increment = 1.0R
        Me.udFDPH.Location = New System.Drawing.Point(196, 122)
        Me.udFDPH.Margin = New System.Windows.Forms.Padding(0)
        Me.udFDPH.MaxValue = 100.0R
        Me.udFDPH.MinValue = 0R
        Me.udFDPH.Name = "udFDPH"
        Me.udFDPH.ShowUpDown = True
        Me.udFDPH.Size = New System.Drawing.Size(45, 22)
        Me.udFDPH.TabIndex = 34
        '
        'cbFUhrada
        '
        Me.cbFUhrada.DisplayMember = "Text"
        Me.cbFUhrada.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbFUhrada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFUhrada.FormattingEnabled = True
        Me.cbFUhrada.ItemHeight = 16
        Me.cbFUhrada.Items.AddRange(New Object() {Me.itemNone, Me.itemInkaso, Me.itemPrevod, Me.itemSek, Me.itemHotovost})
        Me.cbFUhrada.Location = New System.Drawing.Point(345, 122)
        Me.cbFUhrada.Margin = New System.Windows.Forms.Padding(0)
        Me.cbFUhrada.Name = "cbFUhrada"
        Me.cbFUhrada.Size = New System.Drawing.Size(141, 22)
        Me.cbFUhrada.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cbFUhrada.TabIndex = 35
        '
        'itemNone
        '
        Me.itemNone.Text = "- nenastaveno -"
        Me.itemNone.TextLineAlignment = System.Drawing.StringAlignment.Center
        '
        'itemInkaso
        '
        Me.itemInkaso.Text = "Inkaso"
        Me.itemInkaso.TextLineAlignment = System.Drawing.StringAlignment.Center
        '
        'itemHotovost
        '
        Me.itemHotovost.Text = "Hotovost"
        Me.itemHotovost.TextLineAlignment = System.Drawing.StringAlignment.Center
        '
        'itemPrevod
        '
        Me.itemPrevod.Text = "Převodní příkaz"
        Me.itemPrevod.TextLineAlignment = System.Drawing.StringAlignment.Center
        '
        'itemSek
        '
        Me.itemSek.Text = "Šek"
        Me.itemSek.TextLineAlignment = System.Drawing.StringAlignment.Center
        '
        'lblFSleva
        '
        Me.lblFSleva.AutoSize = True
        Me.lblFSleva.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFSleva.Location = New System.Drawing.Point(32, 126)
        Me.lblFSleva.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFSleva.Name = "lblFSleva"
        Me.lblFSleva.Size = New System.Drawing.Size(72, 17)
        Me.lblFSleva.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFSleva.TabIndex = 0
        Me.lblFSleva.Text = "Seva na úkony"
        '
        'lblFUhrada
        '
        Me.lblFUhrada.AutoSize = True
        Me.lblFUhrada.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFUhrada.Location = New System.Drawing.Point(255, 126)
        Me.lblFUhrada.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFUhrada.Name = "lblFUhrada"
        Me.lblFUhrada.Size = New System.Drawing.Size(77, 17)
        Me.lblFUhrada.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFUhrada.TabIndex = 0
        Me.lblFUhrada.Text = "Forma úhrady *"
        '
        'dtpFPlneni
        '
        Me.dtpFPlneni.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpFPlneni.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFPlneni.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpFPlneni.ButtonDropDown.Visible = True
        Me.dtpFPlneni.IsPopupCalendarOpen = False
        Me.dtpFPlneni.Location = New System.Drawing.Point(403, 99)
        Me.dtpFPlneni.Margin = New System.Windows.Forms.Padding(0)
        Me.dtpFPlneni.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFPlneni.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpFPlneni.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpFPlneni.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpFPlneni.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpFPlneni.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpFPlneni.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpFPlneni.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpFPlneni.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFPlneni.MonthCalendar.DisplayMonth = New Date(2015, 12, 1, 0, 0, 0, 0)
        Me.dtpFPlneni.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtpFPlneni.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpFPlneni.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpFPlneni.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpFPlneni.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFPlneni.Name = "dtpFPlneni"
        Me.dtpFPlneni.Size = New System.Drawing.Size(82, 22)
        Me.dtpFPlneni.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpFPlneni.TabIndex = 32
        '
        'dtpFSplatnost
        '
        Me.dtpFSplatnost.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpFSplatnost.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFSplatnost.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpFSplatnost.ButtonDropDown.Visible = True
        Me.dtpFSplatnost.IsPopupCalendarOpen = False
        Me.dtpFSplatnost.Location = New System.Drawing.Point(403, 76)
        Me.dtpFSplatnost.Margin = New System.Windows.Forms.Padding(0)
        Me.dtpFSplatnost.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFSplatnost.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpFSplatnost.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpFSplatnost.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpFSplatnost.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpFSplatnost.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpFSplatnost.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpFSplatnost.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpFSplatnost.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFSplatnost.MonthCalendar.DisplayMonth = New Date(2015, 12, 1, 0, 0, 0, 0)
        Me.dtpFSplatnost.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtpFSplatnost.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpFSplatnost.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpFSplatnost.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpFSplatnost.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFSplatnost.Name = "dtpFSplatnost"
        Me.dtpFSplatnost.Size = New System.Drawing.Size(82, 22)
        Me.dtpFSplatnost.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpFSplatnost.TabIndex = 31
        '
        'dtpFVystaveni
        '
        Me.dtpFVystaveni.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpFVystaveni.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFVystaveni.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpFVystaveni.ButtonDropDown.Visible = True
        Me.dtpFVystaveni.IsPopupCalendarOpen = False
        Me.dtpFVystaveni.Location = New System.Drawing.Point(403, 53)
        Me.dtpFVystaveni.Margin = New System.Windows.Forms.Padding(0)
        Me.dtpFVystaveni.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFVystaveni.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpFVystaveni.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpFVystaveni.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpFVystaveni.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpFVystaveni.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpFVystaveni.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpFVystaveni.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpFVystaveni.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFVystaveni.MonthCalendar.DisplayMonth = New Date(2015, 12, 1, 0, 0, 0, 0)
        Me.dtpFVystaveni.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtpFVystaveni.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpFVystaveni.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpFVystaveni.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpFVystaveni.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpFVystaveni.Name = "dtpFVystaveni"
        Me.dtpFVystaveni.Size = New System.Drawing.Size(82, 22)
        Me.dtpFVystaveni.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpFVystaveni.TabIndex = 30
        '
        'lblFPlneni
        '
        Me.lblFPlneni.AutoSize = True
        Me.lblFPlneni.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFPlneni.Location = New System.Drawing.Point(255, 104)
        Me.lblFPlneni.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFPlneni.Name = "lblFPlneni"
        Me.lblFPlneni.Size = New System.Drawing.Size(142, 17)
        Me.lblFPlneni.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFPlneni.TabIndex = 0
        Me.lblFPlneni.Text = "Datum zdanitelného plnění *"
        '
        'lblFSplatnost
        '
        Me.lblFSplatnost.AutoSize = True
        Me.lblFSplatnost.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFSplatnost.Location = New System.Drawing.Point(255, 79)
        Me.lblFSplatnost.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFSplatnost.Name = "lblFSplatnost"
        Me.lblFSplatnost.Size = New System.Drawing.Size(93, 17)
        Me.lblFSplatnost.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFSplatnost.TabIndex = 0
        Me.lblFSplatnost.Text = "Datum splatnosti *"
        '
        'lblFVystaveni
        '
        Me.lblFVystaveni.AutoSize = True
        Me.lblFVystaveni.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFVystaveni.Location = New System.Drawing.Point(255, 54)
        Me.lblFVystaveni.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFVystaveni.Name = "lblFVystaveni"
        Me.lblFVystaveni.Size = New System.Drawing.Size(90, 17)
        Me.lblFVystaveni.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFVystaveni.TabIndex = 0
        Me.lblFVystaveni.Text = "Datum vystavení *"
        '
        'txtFObjednavka
        '
        Me.txtFObjednavka.Border.Class = "TextBoxBorder"
        Me.txtFObjednavka.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFObjednavka.Location = New System.Drawing.Point(118, 99)
        Me.txtFObjednavka.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFObjednavka.Name = "txtFObjednavka"
        Me.txtFObjednavka.PreventEnterBeep = True
        Me.txtFObjednavka.Size = New System.Drawing.Size(125, 22)
        Me.txtFObjednavka.TabIndex = 29
        '
        'txtFSmlouva
        '
        Me.txtFSmlouva.Border.Class = "TextBoxBorder"
        Me.txtFSmlouva.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFSmlouva.Location = New System.Drawing.Point(118, 76)
        Me.txtFSmlouva.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFSmlouva.Name = "txtFSmlouva"
        Me.txtFSmlouva.PreventEnterBeep = True
        Me.txtFSmlouva.Size = New System.Drawing.Size(125, 22)
        Me.txtFSmlouva.TabIndex = 28
        '
        'txtFFaktura
        '
        Me.txtFFaktura.Border.Class = "TextBoxBorder"
        Me.txtFFaktura.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFFaktura.Location = New System.Drawing.Point(118, 53)
        Me.txtFFaktura.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFFaktura.Name = "txtFFaktura"
        Me.txtFFaktura.PreventEnterBeep = True
        Me.txtFFaktura.Size = New System.Drawing.Size(125, 22)
        Me.txtFFaktura.TabIndex = 27
        '
        'lblFObjednavka
        '
        Me.lblFObjednavka.AutoSize = True
        Me.lblFObjednavka.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFObjednavka.Location = New System.Drawing.Point(32, 104)
        Me.lblFObjednavka.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFObjednavka.Name = "lblFObjednavka"
        Me.lblFObjednavka.Size = New System.Drawing.Size(68, 17)
        Me.lblFObjednavka.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFObjednavka.TabIndex = 0
        Me.lblFObjednavka.Text = "Objednávka *"
        '
        'lblFSmlouva
        '
        Me.lblFSmlouva.AutoSize = True
        Me.lblFSmlouva.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFSmlouva.Location = New System.Drawing.Point(32, 79)
        Me.lblFSmlouva.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFSmlouva.Name = "lblFSmlouva"
        Me.lblFSmlouva.Size = New System.Drawing.Size(81, 17)
        Me.lblFSmlouva.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFSmlouva.TabIndex = 0
        Me.lblFSmlouva.Text = "Kupní smlouva *"
        '
        'lblFFaktura
        '
        Me.lblFFaktura.AutoSize = True
        Me.lblFFaktura.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblFFaktura.Location = New System.Drawing.Point(32, 54)
        Me.lblFFaktura.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFFaktura.Name = "lblFFaktura"
        Me.lblFFaktura.Size = New System.Drawing.Size(70, 17)
        Me.lblFFaktura.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblFFaktura.TabIndex = 0
        Me.lblFFaktura.Text = "Číslo faktury *"
        '
        'panelFBase
        '
        Me.panelFBase.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelFBase.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.panelFBase.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.panelFBase.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelFBase.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelFBase.Location = New System.Drawing.Point(20, 15)
        Me.panelFBase.Margin = New System.Windows.Forms.Padding(0)
        Me.panelFBase.Name = "panelFBase"
        Me.panelFBase.Size = New System.Drawing.Size(470, 30)
        Me.panelFBase.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelFBase.Style.BackColorGradientAngle = 90
        Me.panelFBase.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelFBase.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelFBase.Style.BorderBottomWidth = 1
        Me.panelFBase.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelFBase.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelFBase.Style.BorderLeftWidth = 1
        Me.panelFBase.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelFBase.Style.BorderRightWidth = 1
        Me.panelFBase.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelFBase.Style.BorderTopWidth = 1
        Me.panelFBase.Style.CornerDiameter = 4
        Me.panelFBase.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelFBase.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelFBase.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelFBase.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.panelFBase.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelFBase.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelFBase.TabIndex = 0
        Me.panelFBase.Text = "Základní údaje"
        Me.panelFBase.UseWaitCursor = True
        '
        'tabItemFaktura
        '
        Me.tabItemFaktura.AttachedControl = Me.tabPanelFaktura
        Me.tabItemFaktura.FixedTabSize = New System.Drawing.Size(162, 0)
        Me.tabItemFaktura.GlobalItem = False
        Me.tabItemFaktura.Name = "tabItemFaktura"
        Me.tabItemFaktura.Tag = "2"
        Me.tabItemFaktura.Text = "Faktura"
        Me.tabItemFaktura.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'tabPanelDOD
        '
        Me.tabPanelDOD.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.tabPanelDOD.Controls.Add(Me.panelDOD)
        Me.tabPanelDOD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPanelDOD.Location = New System.Drawing.Point(0, 26)
        Me.tabPanelDOD.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPanelDOD.Name = "tabPanelDOD"
        Me.tabPanelDOD.Size = New System.Drawing.Size(514, 311)
        Me.tabPanelDOD.TabIndex = 1
        Me.tabPanelDOD.TabItem = Me.tabItemDOD
        '
        'panelDOD
        '
        Me.panelDOD.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelDOD.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.panelDOD.Controls.Add(Me.txtDEvidence)
        Me.panelDOD.Controls.Add(Me.lblDEvidence)
        Me.panelDOD.Controls.Add(Me.btnDSave)
        Me.panelDOD.Controls.Add(Me.panelDBanka)
        Me.panelDOD.Controls.Add(Me.btnDOK)
        Me.panelDOD.Controls.Add(Me.btnDClear)
        Me.panelDOD.Controls.Add(Me.txtDSymbolSpecial)
        Me.panelDOD.Controls.Add(Me.lblDInfo)
        Me.panelDOD.Controls.Add(Me.txtDSymbolConst)
        Me.panelDOD.Controls.Add(Me.txtDBanka)
        Me.panelDOD.Controls.Add(Me.txtDMail)
        Me.panelDOD.Controls.Add(Me.txtDDIC)
        Me.panelDOD.Controls.Add(Me.txtDICO)
        Me.panelDOD.Controls.Add(Me.txtDPhone)
        Me.panelDOD.Controls.Add(Me.txtDAddress)
        Me.panelDOD.Controls.Add(Me.txtDName)
        Me.panelDOD.Controls.Add(Me.lblDSymbolSpecial)
        Me.panelDOD.Controls.Add(Me.lblDSymbolConst)
        Me.panelDOD.Controls.Add(Me.lblDBanka)
        Me.panelDOD.Controls.Add(Me.lblDMail)
        Me.panelDOD.Controls.Add(Me.lblDPhone)
        Me.panelDOD.Controls.Add(Me.lblDDIC)
        Me.panelDOD.Controls.Add(Me.lblDICO)
        Me.panelDOD.Controls.Add(Me.lblDAddress)
        Me.panelDOD.Controls.Add(Me.lblDName)
        Me.panelDOD.Controls.Add(Me.panelDBase)
        Me.panelDOD.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelDOD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelDOD.Location = New System.Drawing.Point(0, 0)
        Me.panelDOD.Margin = New System.Windows.Forms.Padding(0)
        Me.panelDOD.Name = "panelDOD"
        Me.panelDOD.Size = New System.Drawing.Size(514, 311)
        Me.panelDOD.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.panelDOD.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelDOD.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelDOD.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.panelDOD.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelDOD.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelDOD.Style.GradientAngle = 90
        Me.panelDOD.TabIndex = 0
        '
        'btnDSave
        '
        Me.btnDSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDSave.Location = New System.Drawing.Point(265, 245)
        Me.btnDSave.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDSave.Name = "btnDSave"
        Me.btnDSave.Size = New System.Drawing.Size(80, 25)
        Me.btnDSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDSave.TabIndex = 12
        Me.btnDSave.Text = "Uložit"
        '
        'btnDOK
        '
        Me.btnDOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDOK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDOK.Location = New System.Drawing.Point(405, 245)
        Me.btnDOK.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDOK.Name = "btnDOK"
        Me.btnDOK.Size = New System.Drawing.Size(80, 25)
        Me.btnDOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDOK.TabIndex = 11
        Me.btnDOK.Text = "Zavřít"
        '
        'btnDClear
        '
        Me.btnDClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDClear.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDClear.Location = New System.Drawing.Point(118, 245)
        Me.btnDClear.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDClear.Name = "btnDClear"
        Me.btnDClear.Size = New System.Drawing.Size(80, 25)
        Me.btnDClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnDClear.TabIndex = 13
        Me.btnDClear.Text = "Vymazat"
        '
        'txtDSymbolSpecial
        '
        Me.txtDSymbolSpecial.Border.Class = "TextBoxBorder"
        Me.txtDSymbolSpecial.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDSymbolSpecial.Location = New System.Drawing.Point(367, 202)
        Me.txtDSymbolSpecial.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDSymbolSpecial.Name = "txtDSymbolSpecial"
        Me.txtDSymbolSpecial.PreventEnterBeep = True
        Me.txtDSymbolSpecial.Size = New System.Drawing.Size(118, 22)
        Me.txtDSymbolSpecial.TabIndex = 10
        '
        'lblDInfo
        '
        Me.lblDInfo.AutoSize = True
        Me.lblDInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDInfo.Location = New System.Drawing.Point(32, 250)
        Me.lblDInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDInfo.Name = "lblDInfo"
        Me.lblDInfo.Size = New System.Drawing.Size(46, 17)
        Me.lblDInfo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDInfo.TabIndex = 0
        Me.lblDInfo.Text = "* poviné"
        '
        'txtDSymbolConst
        '
        Me.txtDSymbolConst.Border.Class = "TextBoxBorder"
        Me.txtDSymbolConst.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDSymbolConst.Location = New System.Drawing.Point(139, 201)
        Me.txtDSymbolConst.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDSymbolConst.Name = "txtDSymbolConst"
        Me.txtDSymbolConst.PreventEnterBeep = True
        Me.txtDSymbolConst.Size = New System.Drawing.Size(113, 22)
        Me.txtDSymbolConst.TabIndex = 9
        '
        'txtDBanka
        '
        Me.txtDBanka.Border.Class = "TextBoxBorder"
        Me.txtDBanka.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDBanka.Location = New System.Drawing.Point(139, 177)
        Me.txtDBanka.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDBanka.Name = "txtDBanka"
        Me.txtDBanka.PreventEnterBeep = True
        Me.txtDBanka.Size = New System.Drawing.Size(346, 22)
        Me.txtDBanka.TabIndex = 8
        '
        'txtDMail
        '
        Me.txtDMail.Border.Class = "TextBoxBorder"
        Me.txtDMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDMail.Location = New System.Drawing.Point(367, 99)
        Me.txtDMail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDMail.Name = "txtDMail"
        Me.txtDMail.PreventEnterBeep = True
        Me.txtDMail.Size = New System.Drawing.Size(118, 22)
        Me.txtDMail.TabIndex = 7
        '
        'txtDDIC
        '
        Me.txtDDIC.Border.Class = "TextBoxBorder"
        Me.txtDDIC.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDDIC.Location = New System.Drawing.Point(367, 76)
        Me.txtDDIC.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDDIC.Name = "txtDDIC"
        Me.txtDDIC.PreventEnterBeep = True
        Me.txtDDIC.Size = New System.Drawing.Size(118, 22)
        Me.txtDDIC.TabIndex = 6
        '
        'txtDICO
        '
        Me.txtDICO.Border.Class = "TextBoxBorder"
        Me.txtDICO.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDICO.Location = New System.Drawing.Point(367, 53)
        Me.txtDICO.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDICO.Name = "txtDICO"
        Me.txtDICO.PreventEnterBeep = True
        Me.txtDICO.Size = New System.Drawing.Size(118, 22)
        Me.txtDICO.TabIndex = 5
        '
        'txtDPhone
        '
        Me.txtDPhone.Border.Class = "TextBoxBorder"
        Me.txtDPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDPhone.Location = New System.Drawing.Point(99, 99)
        Me.txtDPhone.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDPhone.Name = "txtDPhone"
        Me.txtDPhone.PreventEnterBeep = True
        Me.txtDPhone.Size = New System.Drawing.Size(203, 22)
        Me.txtDPhone.TabIndex = 3
        '
        'txtDAddress
        '
        Me.txtDAddress.Border.Class = "TextBoxBorder"
        Me.txtDAddress.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDAddress.Location = New System.Drawing.Point(99, 76)
        Me.txtDAddress.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDAddress.Name = "txtDAddress"
        Me.txtDAddress.PreventEnterBeep = True
        Me.txtDAddress.Size = New System.Drawing.Size(203, 22)
        Me.txtDAddress.TabIndex = 2
        '
        'txtDName
        '
        Me.txtDName.Border.Class = "TextBoxBorder"
        Me.txtDName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDName.Location = New System.Drawing.Point(99, 53)
        Me.txtDName.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDName.Name = "txtDName"
        Me.txtDName.PreventEnterBeep = True
        Me.txtDName.Size = New System.Drawing.Size(203, 22)
        Me.txtDName.TabIndex = 1
        '
        'lblDSymbolSpecial
        '
        Me.lblDSymbolSpecial.AutoSize = True
        Me.lblDSymbolSpecial.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDSymbolSpecial.Location = New System.Drawing.Point(264, 204)
        Me.lblDSymbolSpecial.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDSymbolSpecial.Name = "lblDSymbolSpecial"
        Me.lblDSymbolSpecial.Size = New System.Drawing.Size(88, 17)
        Me.lblDSymbolSpecial.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDSymbolSpecial.TabIndex = 0
        Me.lblDSymbolSpecial.Text = "Specifický symbol"
        '
        'lblDSymbolConst
        '
        Me.lblDSymbolConst.AutoSize = True
        Me.lblDSymbolConst.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDSymbolConst.Location = New System.Drawing.Point(32, 206)
        Me.lblDSymbolConst.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDSymbolConst.Name = "lblDSymbolConst"
        Me.lblDSymbolConst.Size = New System.Drawing.Size(92, 17)
        Me.lblDSymbolConst.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDSymbolConst.TabIndex = 0
        Me.lblDSymbolConst.Text = "Konstantní symbol"
        '
        'lblDBanka
        '
        Me.lblDBanka.AutoSize = True
        Me.lblDBanka.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDBanka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDBanka.Location = New System.Drawing.Point(32, 184)
        Me.lblDBanka.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDBanka.Name = "lblDBanka"
        Me.lblDBanka.Size = New System.Drawing.Size(86, 15)
        Me.lblDBanka.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDBanka.TabIndex = 0
        Me.lblDBanka.Text = "Bankovní spojení"
        '
        'lblDMail
        '
        Me.lblDMail.AutoSize = True
        Me.lblDMail.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDMail.Location = New System.Drawing.Point(320, 104)
        Me.lblDMail.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDMail.Name = "lblDMail"
        Me.lblDMail.Size = New System.Drawing.Size(33, 17)
        Me.lblDMail.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDMail.TabIndex = 0
        Me.lblDMail.Text = "E-mail"
        '
        'lblDPhone
        '
        Me.lblDPhone.AutoSize = True
        Me.lblDPhone.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDPhone.Location = New System.Drawing.Point(32, 104)
        Me.lblDPhone.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDPhone.Name = "lblDPhone"
        Me.lblDPhone.Size = New System.Drawing.Size(39, 17)
        Me.lblDPhone.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDPhone.TabIndex = 0
        Me.lblDPhone.Text = "Telefon"
        '
        'lblDDIC
        '
        Me.lblDDIC.AutoSize = True
        Me.lblDDIC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDDIC.Location = New System.Drawing.Point(320, 79)
        Me.lblDDIC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDDIC.Name = "lblDDIC"
        Me.lblDDIC.Size = New System.Drawing.Size(20, 17)
        Me.lblDDIC.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDDIC.TabIndex = 0
        Me.lblDDIC.Text = "DIČ"
        '
        'lblDICO
        '
        Me.lblDICO.AutoSize = True
        Me.lblDICO.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDICO.Location = New System.Drawing.Point(320, 54)
        Me.lblDICO.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDICO.Name = "lblDICO"
        Me.lblDICO.Size = New System.Drawing.Size(21, 17)
        Me.lblDICO.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDICO.TabIndex = 0
        Me.lblDICO.Text = "IČO"
        '
        'lblDAddress
        '
        Me.lblDAddress.AutoSize = True
        Me.lblDAddress.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDAddress.Location = New System.Drawing.Point(32, 79)
        Me.lblDAddress.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDAddress.Name = "lblDAddress"
        Me.lblDAddress.Size = New System.Drawing.Size(44, 17)
        Me.lblDAddress.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDAddress.TabIndex = 0
        Me.lblDAddress.Text = "Adresa *"
        '
        'lblDName
        '
        Me.lblDName.AutoSize = True
        Me.lblDName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDName.Location = New System.Drawing.Point(32, 54)
        Me.lblDName.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDName.Name = "lblDName"
        Me.lblDName.Size = New System.Drawing.Size(42, 17)
        Me.lblDName.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblDName.TabIndex = 0
        Me.lblDName.Text = "Jméno *"
        '
        'panelDBase
        '
        Me.panelDBase.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelDBase.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.panelDBase.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelDBase.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelDBase.Location = New System.Drawing.Point(20, 15)
        Me.panelDBase.Margin = New System.Windows.Forms.Padding(0)
        Me.panelDBase.Name = "panelDBase"
        Me.panelDBase.Size = New System.Drawing.Size(470, 30)
        Me.panelDBase.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelDBase.Style.BackColorGradientAngle = 90
        Me.panelDBase.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelDBase.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelDBase.Style.BorderBottomWidth = 1
        Me.panelDBase.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelDBase.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelDBase.Style.BorderLeftWidth = 1
        Me.panelDBase.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelDBase.Style.BorderRightWidth = 1
        Me.panelDBase.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelDBase.Style.BorderTopWidth = 1
        Me.panelDBase.Style.CornerDiameter = 4
        Me.panelDBase.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelDBase.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelDBase.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelDBase.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.panelDBase.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelDBase.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelDBase.TabIndex = 0
        Me.panelDBase.Text = "Základní údaje"
        Me.panelDBase.UseWaitCursor = True
        '
        'tabItemDOD
        '
        Me.tabItemDOD.AttachedControl = Me.tabPanelDOD
        Me.tabItemDOD.FixedTabSize = New System.Drawing.Size(162, 0)
        Me.tabItemDOD.GlobalItem = False
        Me.tabItemDOD.Name = "tabItemDOD"
        Me.tabItemDOD.Tag = "0"
        Me.tabItemDOD.Text = "Dodavatel"
        Me.tabItemDOD.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'tabPanelODB
        '
        Me.tabPanelODB.Controls.Add(Me.panelODB)
        Me.tabPanelODB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPanelODB.Location = New System.Drawing.Point(0, 26)
        Me.tabPanelODB.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPanelODB.Name = "tabPanelODB"
        Me.tabPanelODB.Size = New System.Drawing.Size(514, 311)
        Me.tabPanelODB.TabIndex = 0
        Me.tabPanelODB.TabItem = Me.tabItemODB
        '
        'panelODB
        '
        Me.panelODB.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelODB.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.panelODB.Controls.Add(Me.btnOSave)
        Me.panelODB.Controls.Add(Me.txtOObjekt)
        Me.panelODB.Controls.Add(Me.txtOMail)
        Me.panelODB.Controls.Add(Me.txtODIC)
        Me.panelODB.Controls.Add(Me.txtOICO)
        Me.panelODB.Controls.Add(Me.txtOPhone)
        Me.panelODB.Controls.Add(Me.txtOAddress)
        Me.panelODB.Controls.Add(Me.txtOName)
        Me.panelODB.Controls.Add(Me.dtpOOD)
        Me.panelODB.Controls.Add(Me.dtpODO)
        Me.panelODB.Controls.Add(Me.btnODPH)
        Me.panelODB.Controls.Add(Me.lblOInfo)
        Me.panelODB.Controls.Add(Me.lblOObdobi_2)
        Me.panelODB.Controls.Add(Me.lblOObdobi_1)
        Me.panelODB.Controls.Add(Me.lblOObjekt)
        Me.panelODB.Controls.Add(Me.lblOMail)
        Me.panelODB.Controls.Add(Me.lblOPhome)
        Me.panelODB.Controls.Add(Me.lblODIC)
        Me.panelODB.Controls.Add(Me.lblOICO)
        Me.panelODB.Controls.Add(Me.lblOAddress)
        Me.panelODB.Controls.Add(Me.lblOName)
        Me.panelODB.Controls.Add(Me.panelOObjekt)
        Me.panelODB.Controls.Add(Me.panelOBase)
        Me.panelODB.Controls.Add(Me.btnOClear)
        Me.panelODB.Controls.Add(Me.btnOOK)
        Me.panelODB.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelODB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelODB.Location = New System.Drawing.Point(0, 0)
        Me.panelODB.Margin = New System.Windows.Forms.Padding(0)
        Me.panelODB.Name = "panelODB"
        Me.panelODB.Size = New System.Drawing.Size(514, 311)
        Me.panelODB.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.panelODB.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelODB.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelODB.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.panelODB.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelODB.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelODB.Style.GradientAngle = 90
        Me.panelODB.TabIndex = 0
        '
        'btnOSave
        '
        Me.btnOSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOSave.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnOSave.Location = New System.Drawing.Point(265, 245)
        Me.btnOSave.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOSave.Name = "btnOSave"
        Me.btnOSave.Size = New System.Drawing.Size(80, 25)
        Me.btnOSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOSave.TabIndex = 25
        Me.btnOSave.Text = "Uložit"
        '
        'txtOObjekt
        '
        Me.txtOObjekt.Border.Class = "TextBoxBorder"
        Me.txtOObjekt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOObjekt.Location = New System.Drawing.Point(97, 177)
        Me.txtOObjekt.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOObjekt.Name = "txtOObjekt"
        Me.txtOObjekt.PreventEnterBeep = True
        Me.txtOObjekt.Size = New System.Drawing.Size(388, 22)
        Me.txtOObjekt.TabIndex = 21
        '
        'txtOMail
        '
        Me.txtOMail.Border.Class = "TextBoxBorder"
        Me.txtOMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOMail.Location = New System.Drawing.Point(367, 99)
        Me.txtOMail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOMail.Name = "txtOMail"
        Me.txtOMail.PreventEnterBeep = True
        Me.txtOMail.Size = New System.Drawing.Size(118, 22)
        Me.txtOMail.TabIndex = 19
        '
        'txtODIC
        '
        Me.txtODIC.Border.Class = "TextBoxBorder"
        Me.txtODIC.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtODIC.Location = New System.Drawing.Point(367, 76)
        Me.txtODIC.Margin = New System.Windows.Forms.Padding(0)
        Me.txtODIC.Name = "txtODIC"
        Me.txtODIC.PreventEnterBeep = True
        Me.txtODIC.Size = New System.Drawing.Size(118, 22)
        Me.txtODIC.TabIndex = 18
        '
        'txtOICO
        '
        Me.txtOICO.Border.Class = "TextBoxBorder"
        Me.txtOICO.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOICO.Location = New System.Drawing.Point(367, 53)
        Me.txtOICO.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOICO.Name = "txtOICO"
        Me.txtOICO.PreventEnterBeep = True
        Me.txtOICO.Size = New System.Drawing.Size(118, 22)
        Me.txtOICO.TabIndex = 17
        '
        'txtOPhone
        '
        Me.txtOPhone.Border.Class = "TextBoxBorder"
        Me.txtOPhone.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOPhone.Location = New System.Drawing.Point(99, 99)
        Me.txtOPhone.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOPhone.Name = "txtOPhone"
        Me.txtOPhone.PreventEnterBeep = True
        Me.txtOPhone.Size = New System.Drawing.Size(203, 22)
        Me.txtOPhone.TabIndex = 16
        '
        'txtOAddress
        '
        Me.txtOAddress.Border.Class = "TextBoxBorder"
        Me.txtOAddress.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOAddress.Location = New System.Drawing.Point(99, 76)
        Me.txtOAddress.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOAddress.Name = "txtOAddress"
        Me.txtOAddress.PreventEnterBeep = True
        Me.txtOAddress.Size = New System.Drawing.Size(203, 22)
        Me.txtOAddress.TabIndex = 15
        '
        'txtOName
        '
        Me.txtOName.Border.Class = "TextBoxBorder"
        Me.txtOName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOName.Location = New System.Drawing.Point(99, 53)
        Me.txtOName.Margin = New System.Windows.Forms.Padding(0)
        Me.txtOName.Name = "txtOName"
        Me.txtOName.PreventEnterBeep = True
        Me.txtOName.Size = New System.Drawing.Size(203, 22)
        Me.txtOName.TabIndex = 14
        '
        'dtpOOD
        '
        Me.dtpOOD.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpOOD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOOD.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpOOD.ButtonDropDown.Visible = True
        Me.dtpOOD.IsPopupCalendarOpen = False
        Me.dtpOOD.Location = New System.Drawing.Point(265, 200)
        Me.dtpOOD.Margin = New System.Windows.Forms.Padding(0)
        Me.dtpOOD.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOOD.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpOOD.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpOOD.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpOOD.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpOOD.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpOOD.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpOOD.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpOOD.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOOD.MonthCalendar.DisplayMonth = New Date(2015, 12, 1, 0, 0, 0, 0)
        Me.dtpOOD.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtpOOD.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpOOD.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpOOD.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpOOD.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpOOD.Name = "dtpOOD"
        Me.dtpOOD.Size = New System.Drawing.Size(80, 22)
        Me.dtpOOD.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpOOD.TabIndex = 22
        '
        'dtpODO
        '
        Me.dtpODO.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpODO.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpODO.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpODO.ButtonDropDown.Visible = True
        Me.dtpODO.IsPopupCalendarOpen = False
        Me.dtpODO.Location = New System.Drawing.Point(405, 200)
        Me.dtpODO.Margin = New System.Windows.Forms.Padding(0)
        Me.dtpODO.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpODO.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpODO.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpODO.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpODO.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpODO.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpODO.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpODO.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpODO.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpODO.MonthCalendar.DisplayMonth = New Date(2015, 12, 1, 0, 0, 0, 0)
        Me.dtpODO.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.dtpODO.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpODO.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpODO.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpODO.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpODO.Name = "dtpODO"
        Me.dtpODO.Size = New System.Drawing.Size(80, 22)
        Me.dtpODO.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpODO.TabIndex = 23
        '
        'btnODPH
        '
        Me.btnODPH.AutoSize = True
        Me.btnODPH.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.btnODPH.Location = New System.Drawing.Point(97, 124)
        Me.btnODPH.Margin = New System.Windows.Forms.Padding(0)
        Me.btnODPH.Name = "btnODPH"
        Me.btnODPH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnODPH.Size = New System.Drawing.Size(76, 17)
        Me.btnODPH.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnODPH.TabIndex = 20
        Me.btnODPH.Text = "Plátce DPH"
        '
        'lblOInfo
        '
        Me.lblOInfo.AutoSize = True
        Me.lblOInfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOInfo.Location = New System.Drawing.Point(32, 250)
        Me.lblOInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOInfo.Name = "lblOInfo"
        Me.lblOInfo.Size = New System.Drawing.Size(46, 17)
        Me.lblOInfo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblOInfo.TabIndex = 0
        Me.lblOInfo.Text = "* poviné"
        '
        'lblOObdobi_2
        '
        Me.lblOObdobi_2.AutoSize = True
        Me.lblOObdobi_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOObdobi_2.Location = New System.Drawing.Point(367, 204)
        Me.lblOObdobi_2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOObdobi_2.Name = "lblOObdobi_2"
        Me.lblOObdobi_2.Size = New System.Drawing.Size(24, 17)
        Me.lblOObdobi_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblOObdobi_2.TabIndex = 0
        Me.lblOObdobi_2.Text = "Do *"
        '
        'lblOObdobi_1
        '
        Me.lblOObdobi_1.AutoSize = True
        Me.lblOObdobi_1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOObdobi_1.Location = New System.Drawing.Point(118, 204)
        Me.lblOObdobi_1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOObdobi_1.Name = "lblOObdobi_1"
        Me.lblOObdobi_1.Size = New System.Drawing.Size(134, 17)
        Me.lblOObdobi_1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblOObdobi_1.TabIndex = 0
        Me.lblOObdobi_1.Text = "Prováděcí období        Od *"
        '
        'lblOObjekt
        '
        Me.lblOObjekt.AutoSize = True
        Me.lblOObjekt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOObjekt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblOObjekt.Location = New System.Drawing.Point(32, 181)
        Me.lblOObjekt.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOObjekt.Name = "lblOObjekt"
        Me.lblOObjekt.Size = New System.Drawing.Size(42, 15)
        Me.lblOObjekt.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblOObjekt.TabIndex = 0
        Me.lblOObjekt.Text = "Objekt *"
        '
        'lblOMail
        '
        Me.lblOMail.AutoSize = True
        Me.lblOMail.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOMail.Location = New System.Drawing.Point(320, 104)
        Me.lblOMail.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOMail.Name = "lblOMail"
        Me.lblOMail.Size = New System.Drawing.Size(33, 17)
        Me.lblOMail.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblOMail.TabIndex = 0
        Me.lblOMail.Text = "E-mail"
        '
        'lblOPhome
        '
        Me.lblOPhome.AutoSize = True
        Me.lblOPhome.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOPhome.Location = New System.Drawing.Point(32, 104)
        Me.lblOPhome.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOPhome.Name = "lblOPhome"
        Me.lblOPhome.Size = New System.Drawing.Size(39, 17)
        Me.lblOPhome.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblOPhome.TabIndex = 0
        Me.lblOPhome.Text = "Telefon"
        '
        'lblODIC
        '
        Me.lblODIC.AutoSize = True
        Me.lblODIC.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblODIC.Location = New System.Drawing.Point(320, 79)
        Me.lblODIC.Margin = New System.Windows.Forms.Padding(0)
        Me.lblODIC.Name = "lblODIC"
        Me.lblODIC.Size = New System.Drawing.Size(20, 17)
        Me.lblODIC.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblODIC.TabIndex = 0
        Me.lblODIC.Text = "DIČ"
        '
        'lblOICO
        '
        Me.lblOICO.AutoSize = True
        Me.lblOICO.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOICO.Location = New System.Drawing.Point(320, 54)
        Me.lblOICO.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOICO.Name = "lblOICO"
        Me.lblOICO.Size = New System.Drawing.Size(21, 17)
        Me.lblOICO.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblOICO.TabIndex = 0
        Me.lblOICO.Text = "IČO"
        '
        'lblOAddress
        '
        Me.lblOAddress.AutoSize = True
        Me.lblOAddress.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOAddress.Location = New System.Drawing.Point(32, 79)
        Me.lblOAddress.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOAddress.Name = "lblOAddress"
        Me.lblOAddress.Size = New System.Drawing.Size(44, 17)
        Me.lblOAddress.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblOAddress.TabIndex = 0
        Me.lblOAddress.Text = "Adresa *"
        '
        'lblOName
        '
        Me.lblOName.AutoSize = True
        Me.lblOName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblOName.Location = New System.Drawing.Point(32, 54)
        Me.lblOName.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOName.Name = "lblOName"
        Me.lblOName.Size = New System.Drawing.Size(42, 17)
        Me.lblOName.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.lblOName.TabIndex = 0
        Me.lblOName.Text = "Jméno *"
        '
        'panelOObjekt
        '
        Me.panelOObjekt.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelOObjekt.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.panelOObjekt.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelOObjekt.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelOObjekt.Location = New System.Drawing.Point(20, 140)
        Me.panelOObjekt.Margin = New System.Windows.Forms.Padding(0)
        Me.panelOObjekt.Name = "panelOObjekt"
        Me.panelOObjekt.Size = New System.Drawing.Size(470, 30)
        Me.panelOObjekt.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelOObjekt.Style.BackColorGradientAngle = 90
        Me.panelOObjekt.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelOObjekt.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelOObjekt.Style.BorderBottomWidth = 1
        Me.panelOObjekt.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelOObjekt.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelOObjekt.Style.BorderLeftWidth = 1
        Me.panelOObjekt.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelOObjekt.Style.BorderRightWidth = 1
        Me.panelOObjekt.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelOObjekt.Style.BorderTopWidth = 1
        Me.panelOObjekt.Style.CornerDiameter = 4
        Me.panelOObjekt.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelOObjekt.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelOObjekt.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelOObjekt.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.panelOObjekt.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelOObjekt.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelOObjekt.TabIndex = 0
        Me.panelOObjekt.Text = "Údaje o objektu"
        '
        'panelOBase
        '
        Me.panelOBase.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelOBase.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.panelOBase.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelOBase.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelOBase.Location = New System.Drawing.Point(20, 15)
        Me.panelOBase.Margin = New System.Windows.Forms.Padding(0)
        Me.panelOBase.Name = "panelOBase"
        Me.panelOBase.Size = New System.Drawing.Size(470, 30)
        Me.panelOBase.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelOBase.Style.BackColorGradientAngle = 90
        Me.panelOBase.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelOBase.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelOBase.Style.BorderBottomWidth = 1
        Me.panelOBase.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelOBase.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelOBase.Style.BorderLeftWidth = 1
        Me.panelOBase.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelOBase.Style.BorderRightWidth = 1
        Me.panelOBase.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelOBase.Style.BorderTopWidth = 1
        Me.panelOBase.Style.CornerDiameter = 4
        Me.panelOBase.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelOBase.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelOBase.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelOBase.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.panelOBase.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelOBase.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelOBase.TabIndex = 0
        Me.panelOBase.Text = "Základní údaje"
        '
        'btnOClear
        '
        Me.btnOClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOClear.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnOClear.Location = New System.Drawing.Point(118, 245)
        Me.btnOClear.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOClear.Name = "btnOClear"
        Me.btnOClear.Size = New System.Drawing.Size(80, 25)
        Me.btnOClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOClear.TabIndex = 26
        Me.btnOClear.Text = "Vymazat"
        '
        'btnOOK
        '
        Me.btnOOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOOK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnOOK.Location = New System.Drawing.Point(405, 245)
        Me.btnOOK.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOOK.Name = "btnOOK"
        Me.btnOOK.Size = New System.Drawing.Size(80, 25)
        Me.btnOOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnOOK.TabIndex = 24
        Me.btnOOK.Text = "Zavřít"
        '
        'tabItemODB
        '
        Me.tabItemODB.AttachedControl = Me.tabPanelODB
        Me.tabItemODB.FixedTabSize = New System.Drawing.Size(162, 0)
        Me.tabItemODB.GlobalItem = False
        Me.tabItemODB.Name = "tabItemODB"
        Me.tabItemODB.Tag = "1"
        Me.tabItemODB.Text = "Odběratel"
        Me.tabItemODB.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'statusBar
        '
        Me.statusBar.AccessibleDescription = "DotNetBar Bar (statusBar)"
        Me.statusBar.AccessibleName = "DotNetBar Bar"
        Me.statusBar.AccessibleRole = System.Windows.Forms.AccessibleRole.StatusBar
        Me.statusBar.AntiAlias = True
        Me.statusBar.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.statusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusBar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.statusBar.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.ResizeHandle
        Me.statusBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblIris})
        Me.statusBar.Location = New System.Drawing.Point(0, 318)
        Me.statusBar.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar.Name = "statusBar"
        Me.statusBar.Size = New System.Drawing.Size(514, 19)
        Me.statusBar.Stretch = True
        Me.statusBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.statusBar.TabIndex = 1
        Me.statusBar.TabStop = False
        '
        'lblIris
        '
        Me.lblIris.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.lblIris.Name = "lblIris"
        Me.lblIris.Text = "Legal Copyright © 2016 Example Company Ltd. All Rights Reserved"
        Me.lblIris.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lblIris.Width = 500
        '
        'lblDEvidence
        '
        Me.lblDEvidence.AutoSize = True
        Me.lblDEvidence.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDEvidence.Location = New System.Drawing.Point(32, 128)
        Me.lblDEvidence.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDEvidence.Name = "lblDEvidence"
        Me.lblDEvidence.Size = New System.Drawing.Size(62, 17)
        Me.lblDEvidence.TabIndex = 0
        Me.lblDEvidence.Text = "Evidence ŽÚ"
        '
        'txtDEvidence
        '
        Me.txtDEvidence.Border.Class = "TextBoxBorder"
        Me.txtDEvidence.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDEvidence.Location = New System.Drawing.Point(99, 122)
        Me.txtDEvidence.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDEvidence.Name = "txtDEvidence"
        Me.txtDEvidence.PreventEnterBeep = True
        Me.txtDEvidence.Size = New System.Drawing.Size(203, 22)
        Me.txtDEvidence.TabIndex = 4
        '
        'panelDBanka
        '
        Me.panelDBanka.CanvasColor = System.Drawing.SystemColors.Control
        Me.panelDBanka.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.panelDBanka.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelDBanka.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.panelDBanka.Location = New System.Drawing.Point(20, 150)
        Me.panelDBanka.Margin = New System.Windows.Forms.Padding(0)
        Me.panelDBanka.Name = "panelDBanka"
        Me.panelDBanka.Size = New System.Drawing.Size(470, 20)
        Me.panelDBanka.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panelDBanka.Style.BackColorGradientAngle = 90
        Me.panelDBanka.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panelDBanka.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelDBanka.Style.BorderBottomWidth = 1
        Me.panelDBanka.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panelDBanka.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelDBanka.Style.BorderLeftWidth = 1
        Me.panelDBanka.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelDBanka.Style.BorderRightWidth = 1
        Me.panelDBanka.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panelDBanka.Style.BorderTopWidth = 1
        Me.panelDBanka.Style.CornerDiameter = 4
        Me.panelDBanka.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panelDBanka.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panelDBanka.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.panelDBanka.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.panelDBanka.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelDBanka.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.panelDBanka.TabIndex = 13
        Me.panelDBanka.UseWaitCursor = True
        '
        'frmDlgFakturace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 337)
        Me.Controls.Add(Me.statusBar)
        Me.Controls.Add(Me.tabClient)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(520, 365)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(520, 365)
        Me.Name = "frmDlgFakturace"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Podklady pro fakturaci Revizní zprávy"
        CType(Me.tabClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabClient.ResumeLayout(False)
        Me.tabPanelFaktura.ResumeLayout(False)
        Me.panelFaktura.ResumeLayout(False)
        Me.panelFaktura.PerformLayout()
        CType(Me.udFSleva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udFDPH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFPlneni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFSplatnost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFVystaveni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPanelDOD.ResumeLayout(False)
        Me.panelDOD.ResumeLayout(False)
        Me.panelDOD.PerformLayout()
        Me.tabPanelODB.ResumeLayout(False)
        Me.panelODB.ResumeLayout(False)
        Me.panelODB.PerformLayout()
        CType(Me.dtpOOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpODO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statusBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
