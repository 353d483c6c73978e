Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

    Private WithEvents btnRevizeSave As ButtonItem
    Private WithEvents btnRevizeSaveAs As ButtonItem
    Private WithEvents btnRevizeDelete As ButtonItem

    Private WithEvents ribbonPanelAddOn_1 As RibbonPanel
    Private WithEvents ribbonBarVyhlasky As RibbonBar
    Private WithEvents btnV50_78 As ButtonItem
    Private WithEvents btnV73_10 As ButtonItem
    Private WithEvents btnV23_08 As ButtonItem

    Private WithEvents ribbonPanelSettings As RibbonPanel
    Private WithEvents ribbonBarSettings As RibbonBar
    Private WithEvents btnCenikEdit As ButtonItem

    Private WithEvents ribbonTabRevize As RibbonTabItem
    Private WithEvents ribbonTabSettings As RibbonTabItem
    Private WithEvents ribbonTabAddOn_1 As RibbonTabItem

    'app tools
    Private WithEvents btnScheme As ButtonItem
    Private WithEvents lblSchemaOffice2007 As LabelItem
    Private WithEvents btnSchemaMSO2007Blue As ButtonItem
    Private WithEvents btnSchemaMSO2007Silver As ButtonItem
    Private WithEvents btnSchemaMSO2007Black As ButtonItem
    Private WithEvents lblSchemaOffice2010 As LabelItem
    Private WithEvents btnSchemaMSO2010Blue As ButtonItem
    Private WithEvents btnSchemaMSO2010Silver As ButtonItem
    Private WithEvents btnSchemaMSO2010Black As ButtonItem
    Private WithEvents lblSchemaWin As LabelItem
    Private WithEvents btnSchemaVistaGlass As ButtonItem
    Private WithEvents btnSchemaWin7Blue As ButtonItem
    Private WithEvents btnSchemaWin8Metro As ButtonItem

    'app menu
    Private WithEvents btnApplication As ApplicationButton
    Private WithEvents containerApp As ItemContainer
    Private WithEvents containerAppMenu As ItemContainer
    Private WithEvents containerAppMenuView As ItemContainer
    Private WithEvents lblAppRevize As LabelItem
    Private WithEvents btnAppRevizeNew As ButtonItem
    Private WithEvents btnAppRevizeOpen As ButtonItem
    Private WithEvents btnAppRevizeSave As ButtonItem
    Private WithEvents btnAppRevizeSaveAs As ButtonItem
    Private WithEvents btnAppRevizeDelete As ButtonItem
    Private WithEvents lblAppPrint As LabelItem
    Private WithEvents btnAppPrintFile As ButtonItem
    Private WithEvents btnAppPrintDoklad As ButtonItem
    Private WithEvents containerAppButtons As ItemContainer
    Private WithEvents btnAppExit As ButtonItem

    Private WithEvents sharedToolTip As SuperTooltip

    Private WithEvents tabClient As DevComponents.DotNetBar.SuperTabControl
    Private WithEvents tabPanelWebBrowser As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents tabItemWebBrowser As DevComponents.DotNetBar.SuperTabItem
    Private WithEvents tabPanelRevize As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents tabItemRevize As DevComponents.DotNetBar.SuperTabItem

    Private WithEvents barBrowserNavigation As DevComponents.DotNetBar.Bar
    Private WithEvents btnBrowserPrint As DevComponents.DotNetBar.ButtonItem
    Private WithEvents btnBrowserStop As DevComponents.DotNetBar.ButtonItem
    Private WithEvents btnBrowserRefresh As DevComponents.DotNetBar.ButtonItem

End Class
