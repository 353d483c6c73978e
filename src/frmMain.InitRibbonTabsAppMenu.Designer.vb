Partial Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

    'POZNAMKA: Proceduru nize je pri pouziti navrhare Windows Form Designer nutne modifikovat.
    'Pro provedeni upravy pouzijte Windows Form Designer. 
    'Neupravujte pro editor pro upravu kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'btnN378_01
        '
        Me.btnN378_01.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnN378_01.Name = "btnN378_01"
        Me.btnN378_01.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnN378_01, New DevComponents.DotNetBar.SuperTooltipInfo("Nařízení vlády č. 378/2001 Sb.", "ze dne 12. září 2001", "Kterým se stanoví bližší požadavky na bezpečný provoz a používání strojů, technic" & _
        "kých zařízení, přístrojů a nářadí" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10), Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnN378_01.Text = "Nařízení č.378/2001"
        '
        'btnN495_01
        '
        Me.btnN495_01.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnN495_01.Command = Me.cmdBrowserToFile
        Me.btnN495_01.CommandParameter = "N4952001.htm"
        Me.btnN495_01.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnN495_01.Image = CType(resources.GetObject("btnN495_01.Image"), System.Drawing.Image)
        Me.btnN495_01.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnN495_01.Name = "btnN495_01"
        Me.btnN495_01.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnN495_01, New DevComponents.DotNetBar.SuperTooltipInfo("Nařízení vlády č. 495/2001 Sb.", "ze dne 14. listopadu 2001", "Kterým se stanoví rozsah a bližší podmínky poskytování osobních ochranných praco" & _
        "vních prostředků, mycích, čisticích a dezinfekčních prostředků", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnN495_01.Text = "Nařízení č.495/2001"
        '
        'btnN591_06
        '
        Me.btnN591_06.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnN591_06.Command = Me.cmdBrowserToFile
        Me.btnN591_06.CommandParameter = "N5912006.htm"
        Me.btnN591_06.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnN591_06.Image = CType(resources.GetObject("btnN591_06.Image"), System.Drawing.Image)
        Me.btnN591_06.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnN591_06.Name = "btnN591_06"
        Me.btnN591_06.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnN591_06, New DevComponents.DotNetBar.SuperTooltipInfo("Nařízení vlády č. 591/2006 Sb.", "ze dne 12. prosince 2006", "O bližších minimálních požadavcích na bezpečnost a ochranu zdraví při práci na sta" & _
        "veništích", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnN591_06.Text = "Nařízení č.591/2006"
        '
        'btnN616_06
        '
        Me.btnN616_06.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnN616_06.Command = Me.cmdBrowserToFile
        Me.btnN616_06.CommandParameter = "N6162006.htm"
        Me.btnN616_06.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnN616_06.Image = CType(resources.GetObject("btnN616_06.Image"), System.Drawing.Image)
        Me.btnN616_06.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnN616_06.Name = "btnN616_06"
        Me.btnN616_06.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnN616_06, New DevComponents.DotNetBar.SuperTooltipInfo("Nařízení vlády č. 616/2006 Sb.", "ze dne 20. prosince 2006", "O technických požadavcích na výrobky z hlediska jejich elektromagnetické kompatibil" & _
        "ity", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnN616_06.Text = "Nařízení č.616/2006 "
        '
        'ribbonTabRevize
        '
        Me.ribbonTabRevize.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.TextOnlyAlways
        Me.ribbonTabRevize.CanCustomize = False
        Me.ribbonTabRevize.CommandParameter = ""
        Me.ribbonTabRevize.Name = "ribbonTabRevize"
        Me.ribbonTabRevize.Panel = Me.ribbonPanelRevize
        Me.ribbonTabRevize.RibbonWordWrap = False
        Me.ribbonTabRevize.Text = "Revize"
        '
        'ribbonTabSettings
        '
        Me.ribbonTabSettings.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.TextOnlyAlways
        Me.ribbonTabSettings.CanCustomize = False
        Me.ribbonTabSettings.Checked = True
        Me.ribbonTabSettings.CommandParameter = ""
        Me.ribbonTabSettings.Group = Me.ribbonTabGroup
        Me.ribbonTabSettings.Name = "ribbonTabSettings"
        Me.ribbonTabSettings.Panel = Me.ribbonPanelSettings
        Me.ribbonTabSettings.RibbonWordWrap = False
        Me.ribbonTabSettings.Text = "Nastavení"
        '
        'ribbonTabGroup
        '
        Me.ribbonTabGroup.Color = DevComponents.DotNetBar.eRibbonTabGroupColor.Magenta
        Me.ribbonTabGroup.GroupTitle = "TabGroup"
        Me.ribbonTabGroup.Name = "ribbonTabGroup"
        Me.ribbonTabGroup.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.ribbonTabGroup.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.ribbonTabGroup.Style.BackColorGradientAngle = 90
        Me.ribbonTabGroup.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ribbonTabGroup.Style.BorderBottomWidth = 1
        Me.ribbonTabGroup.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.ribbonTabGroup.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ribbonTabGroup.Style.BorderLeftWidth = 1
        Me.ribbonTabGroup.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ribbonTabGroup.Style.BorderRightWidth = 1
        Me.ribbonTabGroup.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ribbonTabGroup.Style.BorderTopWidth = 1
        Me.ribbonTabGroup.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonTabGroup.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ribbonTabGroup.Style.TextColor = System.Drawing.Color.White
        Me.ribbonTabGroup.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.ribbonTabGroup.Style.TextShadowColor = System.Drawing.Color.Black
        Me.ribbonTabGroup.Style.TextShadowOffset = New System.Drawing.Point(1, 1)
        '
        'ribbonTabAddOn_1
        '
        Me.ribbonTabAddOn_1.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.TextOnlyAlways
        Me.ribbonTabAddOn_1.CanCustomize = False
        Me.ribbonTabAddOn_1.CommandParameter = ""
        Me.ribbonTabAddOn_1.Name = "ribbonTabAddOn_1"
        Me.ribbonTabAddOn_1.Panel = Me.ribbonPanelAddOn_1
        Me.ribbonTabAddOn_1.RibbonWordWrap = False
        Me.ribbonTabAddOn_1.Text = "Vyhlášky a zákony"
        '
        'ribbonTabAddOn_2
        '
        Me.ribbonTabAddOn_2.Name = "ribbonTabAddOn_2"
        Me.ribbonTabAddOn_2.Panel = Me.ribbonPanelAddOn_2
        Me.ribbonTabAddOn_2.Text = "Nařízení a doplňky"
        '
        'btnScheme
        '
        Me.btnScheme.AutoExpandOnClick = True
        Me.btnScheme.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.TextOnlyAlways
        Me.btnScheme.CanCustomize = False
        Me.btnScheme.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.btnScheme.Name = "btnScheme"
        Me.btnScheme.RibbonWordWrap = False
        Me.btnScheme.SplitButton = True
        Me.btnScheme.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblSchemaOffice2007, Me.btnSchemaMSO2007Blue, Me.btnSchemaMSO2007Silver, Me.btnSchemaMSO2007Black, Me.lblSchemaOffice2010, Me.btnSchemaMSO2010Blue, Me.btnSchemaMSO2010Silver, Me.btnSchemaMSO2010Black, Me.lblSchemaWin, Me.btnSchemaVistaGlass, Me.btnSchemaWin7Blue, Me.btnSchemaWin8Metro})
        Me.sharedToolTip.SetSuperTooltip(Me.btnScheme, New DevComponents.DotNetBar.SuperTooltipInfo("Nastavení barevného schéma", "", "Přizpůsobte si pracovní prostředí svému vkusu a oblibě,či náladě.", My.Resources.Resources.Light16, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnScheme.Text = "Barevné schéma"
        '
        'lblSchemaOffice2007
        '
        Me.lblSchemaOffice2007.CanCustomize = False
        Me.lblSchemaOffice2007.FontBold = True
        Me.lblSchemaOffice2007.Image = My.Resources.Resources.MSO
        Me.lblSchemaOffice2007.Name = "lblSchemaOffice2007"
        Me.lblSchemaOffice2007.Text = "MS Office 2007"
        Me.lblSchemaOffice2007.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'btnSchemaMSO2007Blue
        '
        Me.btnSchemaMSO2007Blue.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSchemaMSO2007Blue.CanCustomize = False
        Me.btnSchemaMSO2007Blue.Checked = True
        Me.btnSchemaMSO2007Blue.Command = Me.cmdSetTheme
        Me.btnSchemaMSO2007Blue.CommandParameter = "Office2007Blue"
        Me.btnSchemaMSO2007Blue.Image = My.Resources.Resources.MSOBlue
        Me.btnSchemaMSO2007Blue.Name = "btnSchemaMSO2007Blue"
        Me.btnSchemaMSO2007Blue.OptionGroup = "style"
        Me.btnSchemaMSO2007Blue.Text = "Modré"
        '
        'btnSchemaMSO2007Silver
        '
        Me.btnSchemaMSO2007Silver.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSchemaMSO2007Silver.CanCustomize = False
        Me.btnSchemaMSO2007Silver.Command = Me.cmdSetTheme
        Me.btnSchemaMSO2007Silver.CommandParameter = "Office2007Silver"
        Me.btnSchemaMSO2007Silver.Image = My.Resources.Resources.MSOSilver
        Me.btnSchemaMSO2007Silver.Name = "btnSchemaMSO2007Silver"
        Me.btnSchemaMSO2007Silver.OptionGroup = "style"
        Me.btnSchemaMSO2007Silver.Text = "Stříbrné"
        '
        'btnSchemaMSO2007Black
        '
        Me.btnSchemaMSO2007Black.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSchemaMSO2007Black.CanCustomize = False
        Me.btnSchemaMSO2007Black.Command = Me.cmdSetTheme
        Me.btnSchemaMSO2007Black.CommandParameter = "Office2007Black"
        Me.btnSchemaMSO2007Black.Image = My.Resources.Resources.MSOBlack
        Me.btnSchemaMSO2007Black.Name = "btnSchemaMSO2007Black"
        Me.btnSchemaMSO2007Black.OptionGroup = "style"
        Me.btnSchemaMSO2007Black.Text = "Černé"
        '
        'lblSchemaOffice2010
        '
        Me.lblSchemaOffice2010.CanCustomize = False
        Me.lblSchemaOffice2010.FontBold = True
        Me.lblSchemaOffice2010.Image = My.Resources.Resources.MSO
        Me.lblSchemaOffice2010.Name = "lblSchemaOffice2010"
        Me.lblSchemaOffice2010.Text = "MS Office 2010"
        Me.lblSchemaOffice2010.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'btnSchemaMSO2010Blue
        '
        Me.btnSchemaMSO2010Blue.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSchemaMSO2010Blue.CanCustomize = False
        Me.btnSchemaMSO2010Blue.Command = Me.cmdSetTheme
        Me.btnSchemaMSO2010Blue.CommandParameter = "Office2010Blue"
        Me.btnSchemaMSO2010Blue.Image = My.Resources.Resources.MSOBlue
        Me.btnSchemaMSO2010Blue.Name = "btnSchemaMSO2010Blue"
        Me.btnSchemaMSO2010Blue.OptionGroup = "style"
        Me.btnSchemaMSO2010Blue.Text = "Modré"
        '
        'btnSchemaMSO2010Silver
        '
        Me.btnSchemaMSO2010Silver.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSchemaMSO2010Silver.CanCustomize = False
        Me.btnSchemaMSO2010Silver.Command = Me.cmdSetTheme
        Me.btnSchemaMSO2010Silver.CommandParameter = "Office2010Silver"
        Me.btnSchemaMSO2010Silver.Image = My.Resources.Resources.MSOSilver
        Me.btnSchemaMSO2010Silver.Name = "btnSchemaMSO2010Silver"
        Me.btnSchemaMSO2010Silver.OptionGroup = "style"
        Me.btnSchemaMSO2010Silver.Text = "Stříbrné"
        '
        'btnSchemaMSO2010Black
        '
        Me.btnSchemaMSO2010Black.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSchemaMSO2010Black.CanCustomize = False
        Me.btnSchemaMSO2010Black.Command = Me.cmdSetTheme
        Me.btnSchemaMSO2010Black.CommandParameter = "Office2010Black"
        Me.btnSchemaMSO2010Black.Image = My.Resources.Resources.MSOBlack
        Me.btnSchemaMSO2010Black.Name = "btnSchemaMSO2010Black"
        Me.btnSchemaMSO2010Black.OptionGroup = "style"
        Me.btnSchemaMSO2010Black.Text = "Černé"
        '
        'lblSchemaWin
        '
        Me.lblSchemaWin.CanCustomize = False
        Me.lblSchemaWin.FontBold = True
        Me.lblSchemaWin.Image = My.Resources.Resources.MSWin
        Me.lblSchemaWin.Name = "lblSchemaWin"
        Me.lblSchemaWin.Text = "MS Windows"
        Me.lblSchemaWin.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'btnSchemaVistaGlass
        '
        Me.btnSchemaVistaGlass.CanCustomize = False
        Me.btnSchemaVistaGlass.Command = Me.cmdSetTheme
        Me.btnSchemaVistaGlass.CommandParameter = "Office2007VistaGlass"
        Me.btnSchemaVistaGlass.Image = My.Resources.Resources.MSOGlass
        Me.btnSchemaVistaGlass.Name = "btnSchemaVistaGlass"
        Me.btnSchemaVistaGlass.OptionGroup = "style"
        Me.btnSchemaVistaGlass.Text = "MS Vista Glass"
        '
        'btnSchemaWin7Blue
        '
        Me.btnSchemaWin7Blue.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSchemaWin7Blue.CanCustomize = False
        Me.btnSchemaWin7Blue.Command = Me.cmdSetTheme
        Me.btnSchemaWin7Blue.CommandParameter = "Windows7Blue"
        Me.btnSchemaWin7Blue.Image = My.Resources.Resources.MSOBlue
        Me.btnSchemaWin7Blue.Name = "btnSchemaWin7Blue"
        Me.btnSchemaWin7Blue.OptionGroup = "style"
        Me.btnSchemaWin7Blue.Text = "MS Windows 7 Blue"
        '
        'btnSchemaWin8Metro
        '
        Me.btnSchemaWin8Metro.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnSchemaWin8Metro.CanCustomize = False
        Me.btnSchemaWin8Metro.Command = Me.cmdSetTheme
        Me.btnSchemaWin8Metro.CommandParameter = "Metro"
        Me.btnSchemaWin8Metro.Image = My.Resources.Resources.MSOSilver
        Me.btnSchemaWin8Metro.Name = "btnSchemaWin8Metro"
        Me.btnSchemaWin8Metro.OptionGroup = "style"
        Me.btnSchemaWin8Metro.Text = "MS Windows 8,10 Metro"
        '
        'btnApplication
        '
        Me.btnApplication.AutoExpandOnClick = True
        Me.btnApplication.CanCustomize = False
        Me.btnApplication.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.btnApplication.Image = My.Resources.Resources.Logo
        Me.btnApplication.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.btnApplication.ImagePaddingHorizontal = 2
        Me.btnApplication.ImagePaddingVertical = 2
        Me.btnApplication.Name = "btnApplication"
        Me.btnApplication.ShowSubItems = False
        Me.btnApplication.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.containerApp})
        Me.btnApplication.Text = "Soubor"
        '
        'containerApp
        '
        '
        '
        '
        Me.containerApp.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.containerApp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.containerApp.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.containerApp.Name = "containerApp"
        Me.containerApp.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.containerAppMenu, Me.containerAppButtons})
        '
        '
        '
        Me.containerApp.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'containerAppMenu
        '
        '
        '
        '
        Me.containerAppMenu.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.containerAppMenu.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.containerAppMenu.ItemSpacing = 0
        Me.containerAppMenu.Name = "containerAppMenu"
        Me.containerAppMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.containerAppMenuView})
        '
        '
        '
        Me.containerAppMenu.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'containerAppMenuView
        '
        '
        '
        '
        Me.containerAppMenuView.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.containerAppMenuView.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.containerAppMenuView.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.containerAppMenuView.MinimumSize = New System.Drawing.Size(150, 0)
        Me.containerAppMenuView.Name = "containerAppMenuView"
        Me.containerAppMenuView.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblAppRevize, Me.btnAppRevizeNew, Me.btnAppRevizeOpen, Me.btnAppRevizeSave, Me.btnAppRevizeSaveAs, Me.btnAppRevizeDelete, Me.lblAppPrint, Me.btnAppPrintFile, Me.btnAppPrintDoklad})
        '
        '
        '
        Me.containerAppMenuView.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'lblAppRevize
        '
        Me.lblAppRevize.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.lblAppRevize.BorderType = DevComponents.DotNetBar.eBorderType.Etched
        Me.lblAppRevize.CanCustomize = False
        Me.lblAppRevize.FontBold = True
        Me.lblAppRevize.Name = "lblAppRevize"
        Me.lblAppRevize.PaddingBottom = 2
        Me.lblAppRevize.PaddingTop = 2
        Me.lblAppRevize.Text = "Revizní zprávy"
        Me.lblAppRevize.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'btnAppRevizeNew
        '
        Me.btnAppRevizeNew.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnAppRevizeNew.CanCustomize = False
        Me.btnAppRevizeNew.Image = My.Resources.Resources.New24
        Me.btnAppRevizeNew.Name = "btnAppRevizeNew"
        Me.btnAppRevizeNew.SubItemsExpandWidth = 24
        Me.sharedToolTip.SetSuperTooltip(Me.btnAppRevizeNew, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+N", "Stávající zpráva bude automaticky uzavřena", "Otevře novou revizní zprávu a nastaví její výchozí" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hodnoty na prázdné z" & _
        "áznamy se současným datem." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Všechny položky ceníku budou vynulov" & _
        "ány.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnAppRevizeNew.Text = "&Nový záznam"
        '
        'btnAppRevizeOpen
        '
        Me.btnAppRevizeOpen.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnAppRevizeOpen.CanCustomize = False
        Me.btnAppRevizeOpen.Image = My.Resources.Resources.Open24
        Me.btnAppRevizeOpen.Name = "btnAppRevizeOpen"
        Me.btnAppRevizeOpen.SubItemsExpandWidth = 24
        Me.sharedToolTip.SetSuperTooltip(Me.btnAppRevizeOpen, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+O", "Stávající zpráva bude automaticky uzavřena", "Zobrazí dialog pro otevření souboru" & _
        " existující" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revizní zprávy pro prohlížení a případné úpravy.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnAppRevizeOpen.Text = "&Otevřít záznam"
        '
        'btnAppRevizeSave
        '
        Me.btnAppRevizeSave.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnAppRevizeSave.CanCustomize = False
        Me.btnAppRevizeSave.Image = My.Resources.Resources.Save24
        Me.btnAppRevizeSave.Name = "btnAppRevizeSave"
        Me.btnAppRevizeSave.SubItemsExpandWidth = 24
        Me.sharedToolTip.SetSuperTooltip(Me.btnAppRevizeSave, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+S", "Soubory shodného jména automaticky nepřepisuje.", "Uloží otevřenou revizní zprávu." & _
        "Jedná-li se o nový záznam, zobrazí dialog pro zadání jména souboru a jeho umístění.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnAppRevizeSave.Text = "Uložit záznam"
        '
        'btnAppRevizeSaveAs
        '
        Me.btnAppRevizeSaveAs.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnAppRevizeSaveAs.CanCustomize = False
        Me.btnAppRevizeSaveAs.Image = My.Resources.Resources.SaveAs24
        Me.btnAppRevizeSaveAs.Name = "btnAppRevizeSaveAs"
        Me.sharedToolTip.SetSuperTooltip(Me.btnAppRevizeSaveAs, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+J", "Soubory shodného jména automaticky nepřepisuje.", "Otevře dialog na uložení stávající revizní " & _
        "zprávy s novým jménem.Jedná-li se o nový záznam,ještě nepojmenovaný, z" & _
        "obrazí se tento dialog automaticky při pokusu o její uložení.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnAppRevizeSaveAs.Text = "Uložit jako ..."
        '
        'btnAppRevizeDelete
        '
        Me.btnAppRevizeDelete.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnAppRevizeDelete.CanCustomize = False
        Me.btnAppRevizeDelete.Image = My.Resources.Resources.Delete24
        Me.btnAppRevizeDelete.Name = "btnAppRevizeDelete"
        Me.sharedToolTip.SetSuperTooltip(Me.btnAppRevizeDelete, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+Delete", "Opatrně, změny nelze vrátit zpět !", "Umožňuje smazat soubor aktivní revizní z" & _
        "právy z disku a automaticky otevře  záznam " & _
        "nový.Jedná-li se o soubor ještě nepojmenovaný, funkce pouze vymaže všechny" & _
        " již zadané hodnoty.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnAppRevizeDelete.Text = "Smazat záznam"
        '
        'lblAppPrint
        '
        Me.lblAppPrint.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.lblAppPrint.BorderType = DevComponents.DotNetBar.eBorderType.Etched
        Me.lblAppPrint.CanCustomize = False
        Me.lblAppPrint.FontBold = True
        Me.lblAppPrint.Name = "lblAppPrint"
        Me.lblAppPrint.Text = "Možnosti tisku"
        Me.lblAppPrint.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'btnAppPrintFile
        '
        Me.btnAppPrintFile.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnAppPrintFile.CanCustomize = False
        Me.btnAppPrintFile.Image = My.Resources.Resources.Print24
        Me.btnAppPrintFile.Name = "btnAppPrintFile"
        Me.sharedToolTip.SetSuperTooltip(Me.btnAppPrintFile, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+P", "Obsahuje jen relevantní položky.", "Zobrazí tiskový náhled sestavy aktuálního stavu akt" & _
        "ivní revizní zprávy s rozšířenými možnostmi nastavení tiskových parametrů stránky" & _
        " a umožní její vytištění.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnAppPrintFile.Tag = "REVIZE"
        Me.btnAppPrintFile.Text = "Tisknout záznam"
        '
        'btnAppPrintDoklad
        '
        Me.btnAppPrintDoklad.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnAppPrintDoklad.CanCustomize = False
        Me.btnAppPrintDoklad.Image = My.Resources.Resources.PrintF24
        Me.btnAppPrintDoklad.Name = "btnAppPrintDoklad"
        Me.btnAppPrintDoklad.SubItemsExpandWidth = 24
        Me.sharedToolTip.SetSuperTooltip(Me.btnAppPrintDoklad, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+K", "Obsahuje jen nastavené položky.", "Zobrazí tiskový náhled aktuálního stavu s" & _
        "estavy daňového dokladu s rozšířenými možnostmi nastavení tiskových parametrů str" & _
        "ánky a umožní její vytištění.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnAppPrintDoklad.Tag = "FAKTURA"
        Me.btnAppPrintDoklad.Text = "Tisknout fakturu"
        '
        'containerAppButtons
        '
        '
        '
        '
        Me.containerAppButtons.BackgroundStyle.Class = "RibbonFileMenuBottomContainer"
        Me.containerAppButtons.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.containerAppButtons.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.containerAppButtons.Name = "containerAppButtons"
        Me.containerAppButtons.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnAppExit})
        '
        '
        '
        Me.containerAppButtons.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnAppExit
        '
        Me.btnAppExit.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnAppExit.CanCustomize = False
        Me.btnAppExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAppExit.Image = CType(resources.GetObject("btnAppExit.Image"), System.Drawing.Image)
        Me.btnAppExit.Name = "btnAppExit"
        Me.btnAppExit.SubItemsExpandWidth = 24
        Me.btnAppExit.Text = "Konec"
        '
        'sharedToolTip
        '
        Me.sharedToolTip.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon)
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.Title = "Otevřít soubor"
        '
        'tabClient
        '
        Me.tabClient.CloseButtonOnTabsVisible = True
        '
        '
        '
        '
        '
        '
        Me.tabClient.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.tabClient.ControlBox.MenuBox.Name = ""
        Me.tabClient.ControlBox.Name = ""
        Me.tabClient.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.tabClient.ControlBox.MenuBox, Me.tabClient.ControlBox.CloseBox})
        Me.tabClient.Controls.Add(Me.tabPanelRevize)
        Me.tabClient.Controls.Add(Me.tabPanelWebBrowser)
        Me.tabClient.Controls.Add(Me.tabPanelClient)
        Me.tabClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabClient.Location = New System.Drawing.Point(5, 155)
        Me.tabClient.Margin = New System.Windows.Forms.Padding(0)
        Me.tabClient.Name = "tabClient"
        Me.tabClient.ReorderTabsEnabled = False
        Me.tabClient.SelectedTabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabClient.SelectedTabIndex = 0
        Me.tabClient.Size = New System.Drawing.Size(1014, 518)
        Me.tabClient.TabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabClient.TabIndex = 28
        Me.tabClient.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.tabItemRevize, Me.tabItemViewBrowser, Me.tabItemWebBrowser})
        Me.tabClient.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.tabClient.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'tabPanelRevize
        '
        Me.tabPanelRevize.Controls.Add(Me.tabLayout)
        Me.tabPanelRevize.Controls.Add(Me.tabBottom)
        Me.tabPanelRevize.Controls.Add(Me.dataHeader)
        Me.tabPanelRevize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPanelRevize.Location = New System.Drawing.Point(0, 30)
        Me.tabPanelRevize.Margin = New System.Windows.Forms.Padding(0)
        Me.tabPanelRevize.Name = "tabPanelRevize"
        Me.tabPanelRevize.Size = New System.Drawing.Size(1014, 488)
        Me.tabPanelRevize.TabIndex = 0
        Me.tabPanelRevize.TabItem = Me.tabItemRevize
        '
        'tabLayout
        '
        Me.tabLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabLayout.AutoScroll = True
        Me.tabLayout.ColumnCount = 4
        Me.tabLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tabLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tabLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tabLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tabLayout.Controls.Add(Me.data_7_2, 0, 48)
        Me.tabLayout.Controls.Add(Me.lblData_7_2, 1, 47)
        Me.tabLayout.Controls.Add(Me.data_7_1, 0, 46)
        Me.tabLayout.Controls.Add(Me.lblData_7_1, 1, 45)
        Me.tabLayout.Controls.Add(Me.lblData_7, 0, 44)
        Me.tabLayout.Controls.Add(Me.data_6_2, 0, 43)
        Me.tabLayout.Controls.Add(Me.lblData_6_2, 1, 42)
        Me.tabLayout.Controls.Add(Me.data_6_1, 0, 41)
        Me.tabLayout.Controls.Add(Me.lblData_6_1, 1, 40)
        Me.tabLayout.Controls.Add(Me.lblData_6, 0, 39)
        Me.tabLayout.Controls.Add(Me.data_5, 0, 38)
        Me.tabLayout.Controls.Add(Me.lblData_5, 0, 37)
        Me.tabLayout.Controls.Add(Me.data_4_10, 0, 36)
        Me.tabLayout.Controls.Add(Me.lblData_4_10, 1, 35)
        Me.tabLayout.Controls.Add(Me.data_4_9, 0, 34)
        Me.tabLayout.Controls.Add(Me.lblData_4_9, 1, 33)
        Me.tabLayout.Controls.Add(Me.data_4_8, 0, 32)
        Me.tabLayout.Controls.Add(Me.lblData_4_8, 1, 31)
        Me.tabLayout.Controls.Add(Me.data_4_7, 0, 30)
        Me.tabLayout.Controls.Add(Me.lblData_4_7, 1, 29)
        Me.tabLayout.Controls.Add(Me.data_4_6, 0, 28)
        Me.tabLayout.Controls.Add(Me.lblData_4_6, 1, 27)
        Me.tabLayout.Controls.Add(Me.data_4_5, 0, 26)
        Me.tabLayout.Controls.Add(Me.lblData_4_5, 1, 25)
        Me.tabLayout.Controls.Add(Me.data_4_4, 0, 24)
        Me.tabLayout.Controls.Add(Me.lblData_4_4, 1, 23)
        Me.tabLayout.Controls.Add(Me.data_4_3, 0, 22)
        Me.tabLayout.Controls.Add(Me.lblData_4_3, 1, 21)
        Me.tabLayout.Controls.Add(Me.data_4_2, 0, 20)
        Me.tabLayout.Controls.Add(Me.lblData_4_2, 1, 19)
        Me.tabLayout.Controls.Add(Me.lblData_4_1, 1, 17)
        Me.tabLayout.Controls.Add(Me.data_4_1, 0, 18)
        Me.tabLayout.Controls.Add(Me.lblData_4, 0, 16)
        Me.tabLayout.Controls.Add(Me.data_3_5, 0, 15)
        Me.tabLayout.Controls.Add(Me.data_3_4, 0, 13)
        Me.tabLayout.Controls.Add(Me.lblData_3_4, 1, 12)
        Me.tabLayout.Controls.Add(Me.data_3_3, 0, 11)
        Me.tabLayout.Controls.Add(Me.lblData_3_3, 1, 10)
        Me.tabLayout.Controls.Add(Me.data_3_2, 0, 9)
        Me.tabLayout.Controls.Add(Me.lblData_3_2, 1, 8)
        Me.tabLayout.Controls.Add(Me.data_3_1, 0, 7)
        Me.tabLayout.Controls.Add(Me.lblData_3_1, 1, 6)
        Me.tabLayout.Controls.Add(Me.lblData_3, 0, 5)
        Me.tabLayout.Controls.Add(Me.data_2, 0, 4)
        Me.tabLayout.Controls.Add(Me.lblData_2, 0, 3)
        Me.tabLayout.Controls.Add(Me.data_1, 0, 2)
        Me.tabLayout.Controls.Add(Me.lblData_1_1, 1, 1)
        Me.tabLayout.Controls.Add(Me.lblData_1, 0, 0)
        Me.tabLayout.Controls.Add(Me.lblData_3_5, 1, 14)
        Me.tabLayout.Location = New System.Drawing.Point(0, 20)
        Me.tabLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.tabLayout.Name = "tabLayout"
        Me.tabLayout.RowCount = 49
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 133.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 353.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 221.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 221.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tabLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 221.0!))
        Me.tabLayout.Size = New System.Drawing.Size(1014, 313)
        Me.tabLayout.TabIndex = 23
        '
        'data_7_2
        '
        Me.data_7_2.AllowUserToAddRows = False
        Me.data_7_2.AllowUserToDeleteRows = False
        Me.data_7_2.AllowUserToResizeColumns = False
        Me.data_7_2.AllowUserToResizeRows = False
        Me.data_7_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_7_2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_7_2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_7_2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.data_7_2.ColumnHeadersHeight = 20
        Me.data_7_2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_7_2.ColumnHeadersVisible = False
        Me.data_7_2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column127, Me.Column128, Me.Column129, Me.Column130, Me.Column131, Me.Column132})
        Me.tabLayout.SetColumnSpan(Me.data_7_2, 4)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_7_2.DefaultCellStyle = DataGridViewCellStyle2
        Me.data_7_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_7_2.EnableHeadersVisualStyles = False
        Me.data_7_2.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_7_2.Location = New System.Drawing.Point(0, 2761)
        Me.data_7_2.Margin = New System.Windows.Forms.Padding(0)
        Me.data_7_2.MultiSelect = False
        Me.data_7_2.Name = "data_7_2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_7_2.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.data_7_2.RowHeadersVisible = False
        Me.data_7_2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.data_7_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.data_7_2.Size = New System.Drawing.Size(1014, 221)
        Me.data_7_2.StandardTab = True
        Me.data_7_2.TabIndex = 22
        '
        'Column127
        '
        Me.Column127.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column127.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column127.HeaderText = ""
        Me.Column127.MinimumWidth = 70
        Me.Column127.Name = "Column127"
        Me.Column127.ReadOnly = True
        Me.Column127.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column127.TextAlignment = System.Drawing.StringAlignment.Center
        Me.Column127.Width = 70
        '
        'Column128
        '
        Me.Column128.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column128.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column128.HeaderText = ""
        Me.Column128.Name = "Column128"
        Me.Column128.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column128.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column129
        '
        Me.Column129.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column129.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column129.HeaderText = ""
        Me.Column129.MinimumWidth = 70
        Me.Column129.Name = "Column129"
        Me.Column129.ReadOnly = True
        Me.Column129.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column129.Width = 70
        '
        'Column130
        '
        Me.Column130.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column130.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column130.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column130.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column130.DisplayFormat = "0"
        Me.Column130.HeaderText = ""
        Me.Column130.MinimumWidth = 70
        Me.Column130.MinValue = 0
        Me.Column130.Name = "Column130"
        Me.Column130.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column130.ShowUpDown = True
        Me.Column130.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column130.Width = 70
        '
        'Column131
        '
        Me.Column131.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column131.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column131.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column131.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column131.DisplayFormat = "0.00 Kč"
        Me.Column131.HeaderText = ""
        Me.Column131.MinimumWidth = 110
        Me.Column131.MinValue = 0
        Me.Column131.Name = "Column131"
        Me.Column131.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column131.ShowUpDown = True
        Me.Column131.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column131.Width = 110
        '
        'Column132
        '
        Me.Column132.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        '
        '
        '
        Me.Column132.BackgroundStyle.Class = "DataGridViewNumericBorder"
        Me.Column132.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column132.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column132.DisplayFormat = "0.00 Kč"
        Me.Column132.Enabled = False
        Me.Column132.HeaderText = ""
        Me.Column132.Increment = 1.0R
        Me.Column132.MinimumWidth = 110
        Me.Column132.MinValue = 0.0R
        Me.Column132.Name = "Column132"
        Me.Column132.ReadOnly = True
        Me.Column132.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column132.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column132.Width = 110
        '
        'lblData_7_2
        '
        '
        '
        '
        Me.lblData_7_2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tabLayout.SetColumnSpan(Me.lblData_7_2, 3)
        Me.lblData_7_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblData_7_2.FontBold = True
        Me.lblData_7_2.Location = New System.Drawing.Point(70, 2741)
        Me.lblData_7_2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblData_7_2.Name = "lblData_7_2"
        Me.lblData_7_2.Size = New System.Drawing.Size(944, 20)
        Me.lblData_7_2.TabIndex = 0
        Me.lblData_7_2.Text = "Použitý materiál :"
        '
        'data_7_1
        '
        Me.data_7_1.AllowUserToAddRows = False
        Me.data_7_1.AllowUserToDeleteRows = False
        Me.data_7_1.AllowUserToResizeColumns = False
        Me.data_7_1.AllowUserToResizeRows = False
        Me.data_7_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.data_7_1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.data_7_1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.data_7_1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.data_7_1.ColumnHeadersHeight = 20
        Me.data_7_1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.data_7_1.ColumnHeadersVisible = False
        Me.data_7_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column121, Me.Column122, Me.Column123, Me.Column124, Me.Column125, Me.Column126})
        Me.tabLayout.SetColumnSpan(Me.data_7_1, 4)
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.data_7_1.DefaultCellStyle = DataGridViewCellStyle11
        Me.data_7_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.data_7_1.EnableHeadersVisualStyles = False
        Me.data_7_1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.data_7_1.Location = New System.Drawing.Point(0, 2520)
        Me.data_7_1.Margin = New System.Windows.Forms.Padding(0)
        Me.data_7_1.MultiSelect = False
        Me.data_7_1.Name = "data_7_1"
    End Sub

End Class
