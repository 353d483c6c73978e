Partial Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'btnCenikOpen
        '
        Me.btnCenikOpen.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnCenikOpen.Image = My.Resources.Resources.Open
        Me.btnCenikOpen.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCenikOpen.Name = "btnCenikOpen"
        Me.btnCenikOpen.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.btnCenikOpen.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnCenikOpen, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+C", "Přepočet položek proběhne automaticky.", "Zobrazí dialog pro otevření souboru uživatelem dříve definovaného Ceníku a jeho načtení.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnCenikOpen.Text = "Otevřít  Ceník"
        '
        'btnCenikSave
        '
        Me.btnCenikSave.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnCenikSave.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnCenikSave.Image = My.Resources.Resources.SaveAs
        Me.btnCenikSave.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCenikSave.Name = "btnCenikSave"
        Me.btnCenikSave.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlI)
        Me.btnCenikSave.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnCenikSave, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+I", "Soubory shodného jména automaticky nepřepisuje.", "Zobrazí dialog pro zadání jména a umístění souboru uživatelsky definovaného Ceníku." & "Jejich počet je neomezený.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnCenikSave.Text = "Uložit    Ceník"
        '
        'btnCenikDelete
        '
        Me.btnCenikDelete.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnCenikDelete.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnCenikDelete.Image = My.Resources.Resources.Delete
        Me.btnCenikDelete.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCenikDelete.Name = "btnCenikDelete"
        Me.btnCenikDelete.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlEnter)
        Me.btnCenikDelete.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnCenikDelete, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+Enter", "Opatrně, změny nelze vrátit zpět !", "Umožňuje smazat soubor uživatelsky definovaného Ceníku z disku. Poté automaticky n" & _
                "ačte Ceník výchozí.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnCenikDelete.Text = "Smazat Ceník"
        '
        'btnCenikDefault
        '
        Me.btnCenikDefault.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnCenikDefault.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnCenikDefault.Image = My.Resources.Resources.New32
        Me.btnCenikDefault.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCenikDefault.Name = "btnCenikDefault"
        Me.btnCenikDefault.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.btnCenikDefault.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnCenikDefault, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+V", "Přepočet položek proběhne automaticky.", "Otevře soubor výchozího ceníku. Právě používaný soubor Ceníku je automaticky uložen " & _
                "a  uzavřen.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnCenikDefault.Text = "Načíst Výchozí"
        '
        'ribbonPanelRevize
        '
        Me.ribbonPanelRevize.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonPanelRevize.Controls.Add(Me.ribbonBarCalc)
        Me.ribbonPanelRevize.Controls.Add(Me.ribbonBarFaktura)
        Me.ribbonPanelRevize.Controls.Add(Me.ribbonBarPrint)
        Me.ribbonPanelRevize.Controls.Add(Me.ribbonBarRevize)
        Me.ribbonPanelRevize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ribbonPanelRevize.Location = New System.Drawing.Point(0, 60)
        Me.ribbonPanelRevize.Name = "ribbonPanelRevize"
        Me.ribbonPanelRevize.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.ribbonPanelRevize.Size = New System.Drawing.Size(1014, 91)
        Me.ribbonPanelRevize.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelRevize.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelRevize.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelRevize.TabIndex = 1
        Me.ribbonPanelRevize.Visible = False
        '
        'ribbonBarCalc
        '
        Me.ribbonBarCalc.AutoOverflowEnabled = True
        Me.ribbonBarCalc.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarCalc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarCalc.CanCustomize = False
        Me.ribbonBarCalc.ContainerControlProcessDialogKey = True
        Me.ribbonBarCalc.DialogLauncherVisible = True
        Me.ribbonBarCalc.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarCalc.DragDropSupport = True
        Me.ribbonBarCalc.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnCalculator})
        Me.ribbonBarCalc.Location = New System.Drawing.Point(826, 0)
        Me.ribbonBarCalc.Name = "ribbonBarCalc"
        Me.ribbonBarCalc.Size = New System.Drawing.Size(81, 88)
        Me.ribbonBarCalc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarCalc.TabIndex = 4
        Me.ribbonBarCalc.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarCalc.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnCalculator
        '
        Me.btnCalculator.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnCalculator.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnCalculator.Image = My.Resources.Resources.Calc
        Me.btnCalculator.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCalculator.Name = "btnCalculator"
        Me.btnCalculator.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlK)
        Me.btnCalculator.SubItemsExpandWidth = 14
        Me.btnCalculator.Text = "Malá výpomoc"
        '
        'ribbonBarPrint
        '
        Me.ribbonBarPrint.AutoOverflowEnabled = True
        Me.ribbonBarPrint.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarPrint.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarPrint.ContainerControlProcessDialogKey = True
        Me.ribbonBarPrint.DialogLauncherVisible = True
        Me.ribbonBarPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarPrint.DragDropSupport = True
        Me.ribbonBarPrint.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnQuickView, Me.btnPrintFile, Me.btnPrintDoklad})
        Me.ribbonBarPrint.Location = New System.Drawing.Point(414, 0)
        Me.ribbonBarPrint.Name = "ribbonBarPrint"
        Me.ribbonBarPrint.Size = New System.Drawing.Size(206, 88)
        Me.ribbonBarPrint.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarPrint.TabIndex = 1
        Me.ribbonBarPrint.Text = "Možnosti tisku"
        Me.ribbonBarPrint.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarPrint.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnQuickView
        '
        Me.btnQuickView.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnQuickView.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnQuickView.Image = My.Resources.Resources.QuickView
        Me.btnQuickView.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnQuickView.Name = "btnQuickView"
        Me.btnQuickView.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlR)
        Me.btnQuickView.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnQuickView, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+R", "Obsahuje jen relevantní položky.", "Zobrazí informativní náhled sestavy aktuálního stavu aktivní revizní zprávy.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnQuickView.Text = "Rychlé zobrazení"
        '
        'btnPrintFile
        '
        Me.btnPrintFile.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnPrintFile.CanCustomize = False
        Me.btnPrintFile.CommandParameter = ""
        Me.btnPrintFile.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnPrintFile.Image = My.Resources.Resources.Print
        Me.btnPrintFile.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnPrintFile.Name = "btnPrintFile"
        Me.btnPrintFile.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlP)
        Me.btnPrintFile.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnPrintFile, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+P", "Obsahuje jen relevantní položky.", "Zobrazí tiskový náhled sestavy aktuálního stavu aktivní revizní zprávy s rozšířeným" & _
                "i možnostmi nastavení tiskových parametrů stránky a umožní její vytištění.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnPrintFile.Tag = "REVIZE"
        Me.btnPrintFile.Text = "Tisknout záznam"
        '
        'btnPrintDoklad
        '
        Me.btnPrintDoklad.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnPrintDoklad.CanCustomize = False
        Me.btnPrintDoklad.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnPrintDoklad.Image = My.Resources.Resources.PrintF
        Me.btnPrintDoklad.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnPrintDoklad.Name = "btnPrintDoklad"
        Me.btnPrintDoklad.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlT)
        Me.btnPrintDoklad.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnPrintDoklad, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+T", "Obsahuje jen nastavené položky.", "Zobrazí tiskový náhled aktuálního stavu sestavy daňového dokladu s rozšířenými mo" & _
                "žnostmi nastavení tiskových parametrů stránky a umožní její vytištění.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnPrintDoklad.Tag = "FAKTURA"
        Me.btnPrintDoklad.Text = "Tisknout fakturu"
        '
        'ribbonBarRevize
        '
        Me.ribbonBarRevize.AutoOverflowEnabled = True
        Me.ribbonBarRevize.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarRevize.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarRevize.ContainerControlProcessDialogKey = True
        Me.ribbonBarRevize.DialogLauncherVisible = True
        Me.ribbonBarRevize.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarRevize.DragDropSupport = True
        Me.ribbonBarRevize.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnRevizeNew, Me.btnRevizeOpen, Me.btnRevizeClose, Me.btnRevizeSave, Me.btnRevizeSaveAs, Me.btnRevizeDelete})
        Me.ribbonBarRevize.Location = New System.Drawing.Point(3, 0)
        Me.ribbonBarRevize.Name = "ribbonBarRevize"
        Me.ribbonBarRevize.Size = New System.Drawing.Size(411, 88)
        Me.ribbonBarRevize.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarRevize.TabIndex = 0
        Me.ribbonBarRevize.Text = "Revizní zprávy"
        Me.ribbonBarRevize.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarRevize.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnRevizeNew
        '
        Me.btnRevizeNew.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnRevizeNew.CanCustomize = False
        Me.btnRevizeNew.CommandParameter = ""
        Me.btnRevizeNew.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnRevizeNew.Image = My.Resources.Resources.New32
        Me.btnRevizeNew.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRevizeNew.Name = "btnRevizeNew"
        Me.btnRevizeNew.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlN)
        Me.btnRevizeNew.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnRevizeNew, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+N", "Stávající zpráva bude automaticky uzavřena", "Otevře novou revizní zprávu a nastaví její výchozí" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hodnoty na prázdné záznamy se současným" & _
                " datem." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Všechny položky ceníku budou vynulovány.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnRevizeNew.Text = "Nový záznam"
        '
        'btnRevizeOpen
        '
        Me.btnRevizeOpen.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnRevizeOpen.CanCustomize = False
        Me.btnRevizeOpen.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnRevizeOpen.Image = My.Resources.Resources.Open
        Me.btnRevizeOpen.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRevizeOpen.Name = "btnRevizeOpen"
        Me.btnRevizeOpen.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlO)
        Me.btnRevizeOpen.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnRevizeOpen, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+O", "Stávající zpráva bude automaticky uzavřena", "Zobrazí dialog pro otevření souboru existující" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "revizní zprávy pro prohlížení a případné ú" & _
                "pravy.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnRevizeOpen.Text = "Otevřít záznam"
        '
        'btnRevizeClose
        '
        Me.btnRevizeClose.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnRevizeClose.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnRevizeClose.Image = My.Resources.Resources.Close
        Me.btnRevizeClose.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRevizeClose.Name = "btnRevizeClose"
        Me.btnRevizeClose.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.btnRevizeClose.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnRevizeClose, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+Z", "Poté vytvoří nový záznam", "Uzavře aktivní revizní zprávu, všechny změny uloží a zapíše do souboru na disk. Jedná-li se" & _
                " záznam nový,automaticky zobrazí dotaz k možnosti jeho uložen" & _
                "í.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnRevizeClose.Text = "Zavřít záznam"
        '
        'btnRevizeSave
        '
        Me.btnRevizeSave.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnRevizeSave.CanCustomize = False
        Me.btnRevizeSave.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnRevizeSave.Image = My.Resources.Resources.Save
        Me.btnRevizeSave.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRevizeSave.Name = "btnRevizeSave"
        Me.btnRevizeSave.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlS)
        Me.btnRevizeSave.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnRevizeSave, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+S", "Soubory shodného jména automaticky nepřepisuje.", "Uloží otevřenou revizní zprávu.Jedná-li se o nový záznam, zobrazí dialog pr" & _
                "o zadání jména souboru a jeho umístění.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnRevizeSave.Text = "Uložit záznam"
        '
        'btnRevizeSaveAs
        '
        Me.btnRevizeSaveAs.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnRevizeSaveAs.CanCustomize = False
        Me.btnRevizeSaveAs.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnRevizeSaveAs.Image = My.Resources.Resources.SaveAs
        Me.btnRevizeSaveAs.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRevizeSaveAs.Name = "btnRevizeSaveAs"
        Me.btnRevizeSaveAs.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlJ)
        Me.btnRevizeSaveAs.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnRevizeSaveAs, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+J", "Soubory shodného jména automaticky nepřepisuje.", "Otevře dialog na uložení stávající revizní zprávy s novým jménem." & _
                "Jedná-li se o nový záznam,ještě nepojmenovaný, zobrazí se tento dialog automaticky př" & _
                "i pokusu o její uložení.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnRevizeSaveAs.Text = "Uložit  jako ..."
        '
        'btnRevizeDelete
        '
        Me.btnRevizeDelete.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnRevizeDelete.CanCustomize = False
        Me.btnRevizeDelete.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnRevizeDelete.Image = My.Resources.Resources.Delete
        Me.btnRevizeDelete.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRevizeDelete.Name = "btnRevizeDelete"
        Me.btnRevizeDelete.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlDel)
        Me.btnRevizeDelete.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnRevizeDelete, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+Delete", "Opatrně, změny nelze vrátit zpět !", "Umožňuje smazat soubor aktivní revizní zprávy z disku a automaticky otevře " & _
                " záznam nový.Jedná-li se o soubor ještě nepojmenovaný, funkce pouze vymaže všechny již zadané hodnoty.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnRevizeDelete.Text = "Smazat záznam"
        '
        'ribbonPanelAddOn_1
        '
        Me.ribbonPanelAddOn_1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonPanelAddOn_1.Controls.Add(Me.ribbonBarZakony)
        Me.ribbonPanelAddOn_1.Controls.Add(Me.ribbonBarVyhlasky)
        Me.ribbonPanelAddOn_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ribbonPanelAddOn_1.Location = New System.Drawing.Point(0, 60)
        Me.ribbonPanelAddOn_1.Name = "ribbonPanelAddOn_1"
        Me.ribbonPanelAddOn_1.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.ribbonPanelAddOn_1.Size = New System.Drawing.Size(1014, 91)
        Me.ribbonPanelAddOn_1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelAddOn_1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelAddOn_1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelAddOn_1.TabIndex = 3
        Me.ribbonPanelAddOn_1.Visible = False
        '
        'ribbonBarZakony
        '
        Me.ribbonBarZakony.AutoOverflowEnabled = True
        Me.ribbonBarZakony.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarZakony.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarZakony.ContainerControlProcessDialogKey = True
        Me.ribbonBarZakony.DialogLauncherVisible = True
        Me.ribbonBarZakony.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarZakony.DragDropSupport = True
        Me.ribbonBarZakony.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnZ22_97, Me.btnZ90_16, Me.btnZ91_16, Me.btnZ102_01, Me.btnZ174_68, Me.btnZ183_06, Me.btnZ251_05, Me.btnZ262_06, Me.btnZ458_00, Me.btnZ505_90})
        Me.ribbonBarZakony.Location = New System.Drawing.Point(414, 0)
        Me.ribbonBarZakony.Name = "ribbonBarZakony"
        Me.ribbonBarZakony.Size = New System.Drawing.Size(597, 88)
        Me.ribbonBarZakony.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarZakony.TabIndex = 2
        Me.ribbonBarZakony.Text = "Zákony"
        Me.ribbonBarZakony.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarZakony.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnZ22_97
        '
        Me.btnZ22_97.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ22_97.Command = Me.cmdBrowserToFile
        Me.btnZ22_97.CommandParameter = "Z221997.htm"
        Me.btnZ22_97.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ22_97.Image = CType(resources.GetObject("btnZ22_97.Image"), System.Drawing.Image)
        Me.btnZ22_97.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ22_97.Name = "btnZ22_97"
        Me.btnZ22_97.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ22_97, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č. 22/1997 Sb.", "ze dne 24. ledna 1997", "O technických požadavcích na výrobky a o změně a doplnění některých zákonů", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ22_97.Text = "Zákon č.22/1997"
        '
        'btnZ90_16
        '
        Me.btnZ90_16.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ90_16.Command = Me.cmdBrowserToFile
        Me.btnZ90_16.CommandParameter = "Z902016.htm"
        Me.btnZ90_16.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ90_16.Image = My.Resources.Resources.Zakon
        Me.btnZ90_16.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ90_16.Name = "btnZ90_16"
        Me.btnZ90_16.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ90_16, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č.90/2016 Sb", "ze dne 31. března 2016", "O posuzování shody stanovených výrobků při jejich dodávání na trh. Kterým se mění z" & _
                "ákon č. 22/1997 Sb.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ90_16.Text = "Zákon č.90/2016"
        '
        'btnZ91_16
        '
        Me.btnZ91_16.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ91_16.Command = Me.cmdBrowserToFile
        Me.btnZ91_16.CommandParameter = "Z912016.htm"
        Me.btnZ91_16.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ91_16.Image = My.Resources.Resources.Zakon
        Me.btnZ91_16.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ91_16.Name = "btnZ91_16"
        Me.btnZ91_16.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ91_16, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č. 91/2016 Sb", "ze dne 3. března 2016", "Kterým se mění zákon č. 22/1997 Sb., o technických požadavcích na výrobky a o změně" & _
                " a doplnění některých zákonů, ve znění pozdějších předpisů, a některé další zákony.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ91_16.Text = "Zákon č.91/2016"
        '
        'btnZ102_01
        '
        Me.btnZ102_01.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ102_01.Command = Me.cmdBrowserToFile
        Me.btnZ102_01.CommandParameter = "Z1022001.htm"
        Me.btnZ102_01.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ102_01.Image = CType(resources.GetObject("btnZ102_01.Image"), System.Drawing.Image)
        Me.btnZ102_01.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ102_01.Name = "btnZ102_01"
        Me.btnZ102_01.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ102_01, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č. 102/2001 Sb.", "ze dne 22. února 2001", "O obecné bezpečnosti výrobků a o změně některých zákonů (zákon o obecné bezpečnosti v" & _
                "ýrobků)", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ102_01.Text = "Zákon č.102/2001"
        '
        'btnZ174_68
        '
        Me.btnZ174_68.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ174_68.Command = Me.cmdBrowserToFile
        Me.btnZ174_68.CommandParameter = "Z1741968.htm"
        Me.btnZ174_68.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ174_68.Image = CType(resources.GetObject("btnZ174_68.Image"), System.Drawing.Image)
        Me.btnZ174_68.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ174_68.Name = "btnZ174_68"
        Me.btnZ174_68.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ174_68, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č. 174/1968 Sb.", "ze dne 20. prosince 1968", "O státním odborném dozoru nad bezpečností práce", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ174_68.Text = "Zákon č.174/1968"
        '
        'btnZ183_06
        '
        Me.btnZ183_06.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ183_06.Command = Me.cmdBrowserToFile
        Me.btnZ183_06.CommandParameter = "Z1832006.htm"
        Me.btnZ183_06.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ183_06.Image = My.Resources.Resources.Zakon
        Me.btnZ183_06.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ183_06.Name = "btnZ183_06"
        Me.btnZ183_06.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ183_06, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č. 183/2006 Sb.", "ze dne 14. března 2006", "O územním plánování a stavebním řádu (stavební zákon)", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ183_06.Text = "Zákon č.183/2006"
        '
        'btnZ251_05
        '
        Me.btnZ251_05.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ251_05.Command = Me.cmdBrowserToFile
        Me.btnZ251_05.CommandParameter = "Z2512005.htm"
        Me.btnZ251_05.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ251_05.Image = CType(resources.GetObject("btnZ251_05.Image"), System.Drawing.Image)
        Me.btnZ251_05.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ251_05.Name = "btnZ251_05"
        Me.btnZ251_05.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ251_05, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č. 251/2005 Sb.", "ze dne 3. května 2005", "O inspekci práce", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ251_05.Text = "Zákon č.251/2005"
        '
        'btnZ262_06
        '
        Me.btnZ262_06.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ262_06.Command = Me.cmdBrowserToFile
        Me.btnZ262_06.CommandParameter = "Z2622006.htm"
        Me.btnZ262_06.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ262_06.Image = My.Resources.Resources.Zakon
        Me.btnZ262_06.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ262_06.Name = "btnZ262_06"
        Me.btnZ262_06.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ262_06, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č. 262/2006 Sb", "ze dne 21. dubna 2006", "Zákoník práce", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ262_06.Text = "Zákon č.262/2006"
        '
        'btnZ458_00
        '
        Me.btnZ458_00.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ458_00.Command = Me.cmdBrowserToFile
        Me.btnZ458_00.CommandParameter = "Z4582000.htm"
        Me.btnZ458_00.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ458_00.Image = My.Resources.Resources.Zakon
        Me.btnZ458_00.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ458_00.Name = "btnZ458_00"
        Me.btnZ458_00.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ458_00, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č. 458/2000 Sb.", "ze dne 28. listopadu 2000", "O podmínkách podnikání a o výkonu státní správy v energetických odvětvích a o změně" & _
                " některých zákonů (energetický zákon)", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ458_00.Text = "Zákon č.458/2000"
        '
        'btnZ505_90
        '
        Me.btnZ505_90.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnZ505_90.Command = Me.cmdBrowserToFile
        Me.btnZ505_90.CommandParameter = "Z5051990.htm"
        Me.btnZ505_90.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnZ505_90.Image = CType(resources.GetObject("btnZ505_90.Image"), System.Drawing.Image)
        Me.btnZ505_90.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnZ505_90.Name = "btnZ505_90"
        Me.btnZ505_90.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnZ505_90, New DevComponents.DotNetBar.SuperTooltipInfo("Zákon č. 505/1990 Sb.", "ze dne 16. listopadu 1990", "O metrologii", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnZ505_90.Text = "Zákon č.505/1990"
        '
        'ribbonBarVyhlasky
        '
        Me.ribbonBarVyhlasky.AutoOverflowEnabled = True
        Me.ribbonBarVyhlasky.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarVyhlasky.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarVyhlasky.ContainerControlProcessDialogKey = True
        Me.ribbonBarVyhlasky.DialogLauncherVisible = True
        Me.ribbonBarVyhlasky.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarVyhlasky.DragDropSupport = True
        Me.ribbonBarVyhlasky.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnV23_08, Me.btnV48_82, Me.btnV50_78, Me.btnV73_10, Me.btnV268_11, Me.btnV499_06})
        Me.ribbonBarVyhlasky.Location = New System.Drawing.Point(3, 0)
        Me.ribbonBarVyhlasky.Name = "ribbonBarVyhlasky"
        Me.ribbonBarVyhlasky.Size = New System.Drawing.Size(411, 88)
        Me.ribbonBarVyhlasky.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarVyhlasky.TabIndex = 0
        Me.ribbonBarVyhlasky.Text = "Vyhlášky"
        Me.ribbonBarVyhlasky.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarVyhlasky.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnV23_08
        '
        Me.btnV23_08.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnV23_08.CanCustomize = False
        Me.btnV23_08.Command = Me.cmdBrowserToFile
        Me.btnV23_08.CommandParameter = "V232008.htm"
        Me.btnV23_08.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnV23_08.Image = My.Resources.Resources.Zakon
        Me.btnV23_08.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnV23_08.Name = "btnV23_08"
        Me.btnV23_08.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnV23_08, New DevComponents.DotNetBar.SuperTooltipInfo("Vyhláška č.23 / 2008 Sb.", "Ze dne 29. ledna 2008", "O technických podmínkách požární ochrany staveb. Stanoví technické podmínky požární " & _
                "ochrany pro navrhování, provádění a užívání stavby.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnV23_08.Text = "Vyhláška č.23/2008"
        '
        'btnV48_82
        '
        Me.btnV48_82.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnV48_82.Command = Me.cmdBrowserToFile
        Me.btnV48_82.CommandParameter = "V481982.htm"
        Me.btnV48_82.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnV48_82.Image = My.Resources.Resources.Zakon
        Me.btnV48_82.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnV48_82.Name = "btnV48_82"
        Me.btnV48_82.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnV48_82, New DevComponents.DotNetBar.SuperTooltipInfo("Vyhláška č. 48/1982 Sb.", "ze dne 15. dubna 1982", "Kterou se stanoví základní požadavky k zajištění bezpečnosti práce u technických za" & _
                "řízení.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnV48_82.Text = "Vyhláška č.48/1982"
        '
        'btnV50_78
        '
        Me.btnV50_78.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnV50_78.CanCustomize = False
        Me.btnV50_78.Command = Me.cmdBrowserToFile
        Me.btnV50_78.CommandParameter = "V501978.htm"
        Me.btnV50_78.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnV50_78.Image = My.Resources.Resources.Zakon
        Me.btnV50_78.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnV50_78.Name = "btnV50_78"
        Me.btnV50_78.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnV50_78, New DevComponents.DotNetBar.SuperTooltipInfo("Vyhláška č.50 / 1978 Sb.", "Ze dne 19. května 1978", "Českého úřadu bezpečnosti práce a Českého báňského úřadu o odborné způsobilosti v e" & _
                "lektrotechnice.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnV50_78.Text = "Vyhláška č.50/1978"
        '
        'btnV73_10
        '
        Me.btnV73_10.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnV73_10.CanCustomize = False
        Me.btnV73_10.Command = Me.cmdBrowserToFile
        Me.btnV73_10.CommandParameter = "V732010.htm"
        Me.btnV73_10.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnV73_10.Image = My.Resources.Resources.Zakon
        Me.btnV73_10.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnV73_10.Name = "btnV73_10"
        Me.btnV73_10.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnV73_10, New DevComponents.DotNetBar.SuperTooltipInfo("Vyhláška č.73 / 2010 Sb.", "Ze dne 15. března 2010", "O stanovení vyhrazených elektrických technických zařízení, jejich zařazení do tříd a" & _
                " skupin a o bližších podmínkách jejich bezpečnosti.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnV73_10.Text = "Vyhláška č.73/2010"
        '
        'btnV268_11
        '
        Me.btnV268_11.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnV268_11.Command = Me.cmdBrowserToFile
        Me.btnV268_11.CommandParameter = "V2682011.htm"
        Me.btnV268_11.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnV268_11.Image = My.Resources.Resources.Zakon
        Me.btnV268_11.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnV268_11.Name = "btnV268_11"
        Me.btnV268_11.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnV268_11, New DevComponents.DotNetBar.SuperTooltipInfo("Vyhláška č. 268/2011 Sb.", "ze dne 6. září 2011", "Kterou se mění vyhláška č. 23/2008 Sb., o technických podmínkách požární ochrany sta" & _
                "veb", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnV268_11.Text = "Vyhláška č.268/2011"
        '
        'btnV499_06
        '
        Me.btnV499_06.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnV499_06.Command = Me.cmdBrowserToFile
        Me.btnV499_06.CommandParameter = "V4992006.htm"
        Me.btnV499_06.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnV499_06.Image = My.Resources.Resources.Zakon
        Me.btnV499_06.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnV499_06.Name = "btnV499_06"
        Me.btnV499_06.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnV499_06, New DevComponents.DotNetBar.SuperTooltipInfo("Vyhláška č. 499/2006 Sb.", "ze dne 10. listopadu 2006", "O dokumentaci staveb", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnV499_06.Text = "Vyhláška č.499/2006"
        '
        'ribbonPanelAddOn_2
        '
        Me.ribbonPanelAddOn_2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonPanelAddOn_2.Controls.Add(Me.ribbonBarOdkazy)
        Me.ribbonPanelAddOn_2.Controls.Add(Me.ribbonBarNarizeni)
        Me.ribbonPanelAddOn_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ribbonPanelAddOn_2.Location = New System.Drawing.Point(0, 60)
        Me.ribbonPanelAddOn_2.Name = "ribbonPanelAddOn_2"
        Me.ribbonPanelAddOn_2.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.ribbonPanelAddOn_2.Size = New System.Drawing.Size(1014, 91)
        Me.ribbonPanelAddOn_2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelAddOn_2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelAddOn_2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelAddOn_2.TabIndex = 4
        Me.ribbonPanelAddOn_2.Visible = False
        '
        'ribbonBarOdkazy
        '
        Me.ribbonBarOdkazy.AutoOverflowEnabled = True
        Me.ribbonBarOdkazy.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarOdkazy.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarOdkazy.ContainerControlProcessDialogKey = True
        Me.ribbonBarOdkazy.DialogLauncherVisible = True
        Me.ribbonBarOdkazy.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarOdkazy.DragDropSupport = True
        Me.ribbonBarOdkazy.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnWebIris, Me.btnWebVUBP, Me.btnWebSUIP, Me.btnWebTICR, Me.btnWebSearch})
        Me.ribbonBarOdkazy.Location = New System.Drawing.Point(549, 0)
        Me.ribbonBarOdkazy.Name = "ribbonBarOdkazy"
        Me.ribbonBarOdkazy.Size = New System.Drawing.Size(334, 88)
        Me.ribbonBarOdkazy.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarOdkazy.TabIndex = 2
        Me.ribbonBarOdkazy.Text = "Odkazy On-line"
        Me.ribbonBarOdkazy.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarOdkazy.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnWebIris
        '
        Me.btnWebIris.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnWebIris.CanCustomize = False
        Me.btnWebIris.Command = Me.cmdBrowserToWeb
        Me.btnWebIris.CommandParameter = "http://www.voltik.example/"
        Me.btnWebIris.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnWebIris.Image = My.Resources.Resources.WebFavorites
        Me.btnWebIris.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnWebIris.Name = "btnWebIris"
        Me.btnWebIris.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnWebIris, New DevComponents.DotNetBar.SuperTooltipInfo("www.voltik.example", "Zobrazení vyžaduje připojení k internetu.", "Agentura Voltik s.r.o. Školení, semináře, normy, revizní přístroje a měřící pří" & _
                "stroje, velkoobchod a maloobchod elektro." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Distribuce, podpora  a Copyri" & _
                "ght ©  aplikace. ", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnWebIris.Tag = "Agentura Voltik s.r.o."
        Me.btnWebIris.Text = "Voltik"
        '
        'btnWebVUBP
        '
        Me.btnWebVUBP.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnWebVUBP.CanCustomize = False
        Me.btnWebVUBP.Command = Me.cmdBrowserToWeb
        Me.btnWebVUBP.CommandParameter = "http://www.vubp.cz/"
        Me.btnWebVUBP.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnWebVUBP.Image = My.Resources.Resources.WebFavorites
        Me.btnWebVUBP.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnWebVUBP.Name = "btnWebVUBP"
        Me.btnWebVUBP.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnWebVUBP, New DevComponents.DotNetBar.SuperTooltipInfo("www.vubp.cz", "Zobrazení vyžaduje připojení k internetu.", "Výzkumný ústav bezpečnosti práce.Výzkum, ověřování a aplikací metod prevence rizik způ" & _
                "sobených pracovní činností ohrožující zdraví lidí, životní prostředí a majetek.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnWebVUBP.Tag = "Výzkumný ústav bezpečnosti práce"
        Me.btnWebVUBP.Text = "Výzkumný ústav BP"
        '
        'btnWebSUIP
        '
        Me.btnWebSUIP.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnWebSUIP.CanCustomize = False
        Me.btnWebSUIP.Command = Me.cmdBrowserToWeb
        Me.btnWebSUIP.CommandParameter = "http://www.suip.cz/"
        Me.btnWebSUIP.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnWebSUIP.Image = My.Resources.Resources.WebFavorites
        Me.btnWebSUIP.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnWebSUIP.Name = "btnWebSUIP"
        Me.btnWebSUIP.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnWebSUIP, New DevComponents.DotNetBar.SuperTooltipInfo("www.suip.cz", "Zobrazení vyžaduje připojení k internetu.", "Státní úřad inspekce práce", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnWebSUIP.Tag = "Státní úřad inspekce práce"
        Me.btnWebSUIP.Text = "Státní     úřad IP"
        '
        'btnWebTICR
        '
        Me.btnWebTICR.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnWebTICR.CanCustomize = False
        Me.btnWebTICR.Command = Me.cmdBrowserToWeb
        Me.btnWebTICR.CommandParameter = "http://www.ticr.eu/"
        Me.btnWebTICR.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnWebTICR.Image = My.Resources.Resources.WebFavorites
        Me.btnWebTICR.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnWebTICR.Name = "btnWebTICR"
        Me.btnWebTICR.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnWebTICR, New DevComponents.DotNetBar.SuperTooltipInfo("www.ticr.eu", "Zobrazení vyžaduje připojení k internetu.", "Technická inspekce České Republiky, organizace státního odborného dozoru.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnWebTICR.Tag = "Technická inspekce České republiky"
        Me.btnWebTICR.Text = "Technická inspekce ČR"
        '
        'btnWebSearch
        '
        Me.btnWebSearch.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnWebSearch.CanCustomize = False
        Me.btnWebSearch.Command = Me.cmdBrowserToWeb
        Me.btnWebSearch.CommandParameter = "http://www.google.cz/"
        Me.btnWebSearch.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnWebSearch.Image = My.Resources.Resources.WebSearch
        Me.btnWebSearch.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnWebSearch.Name = "btnWebSearch"
        Me.btnWebSearch.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlW)
        Me.btnWebSearch.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnWebSearch, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+W", "Zobrazení vyžaduje připojení k internetu.", "Hlavní stránky nejznámějších internetových vyhledávačů jako rozcestníky ke zdrojům.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnWebSearch.Text = "Vyhledat   další on-line"
        '
        'ribbonBarNarizeni
        '
        Me.ribbonBarNarizeni.AutoOverflowEnabled = True
        Me.ribbonBarNarizeni.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarNarizeni.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarNarizeni.ContainerControlProcessDialogKey = True
        Me.ribbonBarNarizeni.DialogLauncherVisible = True
        Me.ribbonBarNarizeni.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarNarizeni.DragDropSupport = True
        Me.ribbonBarNarizeni.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnN17_03, Me.btnN101_05, Me.btnN176_08, Me.btnN201_10, Me.btnN378_01, Me.btnN495_01, Me.btnN591_06, Me.btnN616_06})
        Me.ribbonBarNarizeni.Location = New System.Drawing.Point(3, 0)
        Me.ribbonBarNarizeni.Name = "ribbonBarNarizeni"
        Me.ribbonBarNarizeni.Size = New System.Drawing.Size(546, 88)
        Me.ribbonBarNarizeni.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarNarizeni.TabIndex = 0
        Me.ribbonBarNarizeni.Text = "Vládní nařízení"
        Me.ribbonBarNarizeni.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarNarizeni.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnN17_03
        '
        Me.btnN17_03.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnN17_03.Command = Me.cmdBrowserToFile
        Me.btnN17_03.CommandParameter = "N172003.htm"
        Me.btnN17_03.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnN17_03.Image = CType(resources.GetObject("btnN17_03.Image"), System.Drawing.Image)
        Me.btnN17_03.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnN17_03.Name = "btnN17_03"
        Me.btnN17_03.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnN17_03, New DevComponents.DotNetBar.SuperTooltipInfo("Nařízení vlády č. 17/2003 Sb.", "ze dne 9. prosince 2002", "Kterým se stanoví technické požadavky na elektrická zařízení nízkého napětí", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnN17_03.Text = "Nařízení č.17/2003"
        '
        'btnN101_05
        '
        Me.btnN101_05.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnN101_05.Command = Me.cmdBrowserToFile
        Me.btnN101_05.CommandParameter = "N1012005.htm"
        Me.btnN101_05.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnN101_05.Image = CType(resources.GetObject("btnN101_05.Image"), System.Drawing.Image)
        Me.btnN101_05.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnN101_05.Name = "btnN101_05"
        Me.btnN101_05.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnN101_05, New DevComponents.DotNetBar.SuperTooltipInfo("Nařízení vlády č. 101/2005 Sb.", "ze dne 26. ledna 2005", "O podrobnějších požadavcích na pracoviště a pracovní prostředí ", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnN101_05.Text = "Nařízení č.101/2005"
        '
        'btnN176_08
        '
        Me.btnN176_08.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnN176_08.Command = Me.cmdBrowserToFile
        Me.btnN176_08.CommandParameter = "N1762008.htm"
        Me.btnN176_08.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnN176_08.Image = CType(resources.GetObject("btnN176_08.Image"), System.Drawing.Image)
        Me.btnN176_08.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnN176_08.Name = "btnN176_08"
        Me.btnN176_08.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnN176_08, New DevComponents.DotNetBar.SuperTooltipInfo("Nařízení vlády č. 176/2008 Sb.", "ze dne 21. dubna 2008", "O technických požadavcích na strojní zařízení", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnN176_08.Text = "Nařízení č.176/2008"
        '
        'btnN201_10
        '
        Me.btnN201_10.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnN201_10.Command = Me.cmdBrowserToFile
        Me.btnN201_10.CommandParameter = "N2012010.htm"
        Me.btnN201_10.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnN201_10.Image = My.Resources.Resources.Zakon
        Me.btnN201_10.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnN201_10.Name = "btnN201_10"
        Me.btnN201_10.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnN201_10, New DevComponents.DotNetBar.SuperTooltipInfo("Nařízení vlády č. 201/2010 Sb.", "ze dne 31. května 2010", "O způsobu evidence úrazů, hlášení a zasílání záznamu o úrazu", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Lemon))
        Me.btnN201_10.Text = "Nařízení č.201/2010"
        '
        'btnN378_01
        '
        Me.btnN378_01.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnN378_01.Command = Me.cmdBrowserToFile
        Me.btnN378_01.CommandParameter = "N3782001.htm"
        Me.btnN378_01.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnN378_01.Image = CType(resources.GetObject("btnN378_01.Image"), System.Drawing.Image)
    End Sub

End Class
