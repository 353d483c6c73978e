Partial Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

    'UPOZORNĚNÍ: Následující procedura je vyžadována Návrhářem formulářů systému Windows
    'Lze to upravit pomocí Návrháře formulářů systému Windows.  
    'Neupravujte to v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ribbonBarFaktura = New DevComponents.DotNetBar.RibbonBar()
        Me.btnEditDodavatel = New DevComponents.DotNetBar.ButtonItem()
        Me.btnEditOdberatel = New DevComponents.DotNetBar.ButtonItem()
        Me.btnEditFakturu = New DevComponents.DotNetBar.ButtonItem()
        Me.styleManager = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.cmdSetTheme = New DevComponents.DotNetBar.Command(Me.components)
        Me.cmdBrowserToFile = New DevComponents.DotNetBar.Command(Me.components)
        Me.cmdBrowserToWeb = New DevComponents.DotNetBar.Command(Me.components)
        Me.statusBar = New DevComponents.DotNetBar.Bar()
        Me.lblInfo = New DevComponents.DotNetBar.LabelItem()
        Me.lblIris = New DevComponents.DotNetBar.LabelItem()
        Me.lblStatusSeparator = New DevComponents.DotNetBar.LabelItem()
        Me.sliderZoom = New DevComponents.DotNetBar.SliderItem()
        Me.ribbonMain = New DevComponents.DotNetBar.RibbonControl()
        Me.ribbonPanelSettings = New DevComponents.DotNetBar.RibbonPanel()
        Me.ribbonBarAbout = New DevComponents.DotNetBar.RibbonBar()
        Me.btnKeymap = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAbout = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonBarLicence = New DevComponents.DotNetBar.RibbonBar()
        Me.btnLicenceUser = New DevComponents.DotNetBar.ButtonItem()
        Me.btnLicenceEula = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonBarArchive = New DevComponents.DotNetBar.RibbonBar()
        Me.btnArchiveCreate = New DevComponents.DotNetBar.ButtonItem()
        Me.btnArchiveOpen = New DevComponents.DotNetBar.ButtonItem()
        Me.btnArchiveDelete = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonBarSettings = New DevComponents.DotNetBar.RibbonBar()
        Me.btnCenikEdit = New DevComponents.DotNetBar.ButtonItem()
        Me.btnCenikOpen = New DevComponents.DotNetBar.ButtonItem()
        Me.btnCenikSave = New DevComponents.DotNetBar.ButtonItem()
        Me.btnCenikDelete = New DevComponents.DotNetBar.ButtonItem()
        Me.btnCenikDefault = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonPanelRevize = New DevComponents.DotNetBar.RibbonPanel()
        Me.ribbonBarCalc = New DevComponents.DotNetBar.RibbonBar()
        Me.btnCalculator = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonBarPrint = New DevComponents.DotNetBar.RibbonBar()
        Me.btnQuickView = New DevComponents.DotNetBar.ButtonItem()
        Me.btnPrintFile = New DevComponents.DotNetBar.ButtonItem()
        Me.btnPrintDoklad = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonBarRevize = New DevComponents.DotNetBar.RibbonBar()
        Me.btnRevizeNew = New DevComponents.DotNetBar.ButtonItem()
        Me.btnRevizeOpen = New DevComponents.DotNetBar.ButtonItem()
        Me.btnRevizeClose = New DevComponents.DotNetBar.ButtonItem()
        Me.btnRevizeSave = New DevComponents.DotNetBar.ButtonItem()
        Me.btnRevizeSaveAs = New DevComponents.DotNetBar.ButtonItem()
        Me.btnRevizeDelete = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonPanelAddOn_1 = New DevComponents.DotNetBar.RibbonPanel()
        Me.ribbonBarZakony = New DevComponents.DotNetBar.RibbonBar()
        Me.btnZ22_97 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnZ90_16 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnZ91_16 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnZ102_01 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnZ174_68 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnZ183_06 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnZ251_05 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnZ262_06 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnZ458_00 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnZ505_90 = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonBarVyhlasky = New DevComponents.DotNetBar.RibbonBar()
        Me.btnV23_08 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnV48_82 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnV50_78 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnV73_10 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnV268_11 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnV499_06 = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonPanelAddOn_2 = New DevComponents.DotNetBar.RibbonPanel()
        Me.ribbonBarOdkazy = New DevComponents.DotNetBar.RibbonBar()
        Me.btnWebIris = New DevComponents.DotNetBar.ButtonItem()
        Me.btnWebVUBP = New DevComponents.DotNetBar.ButtonItem()
        Me.btnWebSUIP = New DevComponents.DotNetBar.ButtonItem()
        Me.btnWebTICR = New DevComponents.DotNetBar.ButtonItem()
        Me.btnWebSearch = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonBarNarizeni = New DevComponents.DotNetBar.RibbonBar()
        Me.btnN17_03 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnN101_05 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnN176_08 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnN201_10 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnN378_01 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnN495_01 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnN591_06 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnN616_06 = New DevComponents.DotNetBar.ButtonItem()
        Me.ribbonTabRevize = New DevComponents.DotNetBar.RibbonTabItem()
        Me.ribbonTabSettings = New DevComponents.DotNetBar.RibbonTabItem()
        Me.ribbonTabGroup = New DevComponents.DotNetBar.RibbonTabItemGroup()
        Me.ribbonTabAddOn_1 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.ribbonTabAddOn_2 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.btnScheme = New DevComponents.DotNetBar.ButtonItem()
        Me.lblSchemaOffice2007 = New DevComponents.DotNetBar.LabelItem()
        Me.btnSchemaMSO2007Blue = New DevComponents.DotNetBar.ButtonItem()
        Me.btnSchemaMSO2007Silver = New DevComponents.DotNetBar.ButtonItem()
        Me.btnSchemaMSO2007Black = New DevComponents.DotNetBar.ButtonItem()
        Me.lblSchemaOffice2010 = New DevComponents.DotNetBar.LabelItem()
        Me.btnSchemaMSO2010Blue = New DevComponents.DotNetBar.ButtonItem()
        Me.btnSchemaMSO2010Silver = New DevComponents.DotNetBar.ButtonItem()
        Me.btnSchemaMSO2010Black = New DevComponents.DotNetBar.ButtonItem()
        Me.lblSchemaWin = New DevComponents.DotNetBar.LabelItem()
        Me.btnSchemaVistaGlass = New DevComponents.DotNetBar.ButtonItem()
        Me.btnSchemaWin7Blue = New DevComponents.DotNetBar.ButtonItem()
        Me.btnSchemaWin8Metro = New DevComponents.DotNetBar.ButtonItem()
        Me.btnApplication = New DevComponents.DotNetBar.ApplicationButton()
        Me.containerApp = New DevComponents.DotNetBar.ItemContainer()
        Me.containerAppMenu = New DevComponents.DotNetBar.ItemContainer()
        Me.containerAppMenuView = New DevComponents.DotNetBar.ItemContainer()
        Me.lblAppRevize = New DevComponents.DotNetBar.LabelItem()
        Me.btnAppRevizeNew = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAppRevizeOpen = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAppRevizeSave = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAppRevizeSaveAs = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAppRevizeDelete = New DevComponents.DotNetBar.ButtonItem()
        Me.lblAppPrint = New DevComponents.DotNetBar.LabelItem()
        Me.btnAppPrintFile = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAppPrintDoklad = New DevComponents.DotNetBar.ButtonItem()
        Me.containerAppButtons = New DevComponents.DotNetBar.ItemContainer()
        Me.btnAppExit = New DevComponents.DotNetBar.ButtonItem()
        Me.sharedToolTip = New DevComponents.DotNetBar.SuperTooltip()
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.tabClient = New DevComponents.DotNetBar.SuperTabControl()
        Me.tabPanelRevize = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.tabLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.data_7_2 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column127 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column129 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column130 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column131 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column132 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_7_2 = New DevComponents.DotNetBar.LabelX()
        Me.data_7_1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column121 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column123 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column124 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column125 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column126 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_7_1 = New DevComponents.DotNetBar.LabelX()
        Me.lblData_7 = New DevComponents.DotNetBar.LabelX()
        Me.data_6_2 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column115 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column116 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column117 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column118 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column119 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column120 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_6_2 = New DevComponents.DotNetBar.LabelX()
        Me.data_6_1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column109 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column110 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column111 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column112 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column113 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column114 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_6_1 = New DevComponents.DotNetBar.LabelX()
        Me.lblData_6 = New DevComponents.DotNetBar.LabelX()
        Me.data_5 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column103 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column104 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column105 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column106 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column107 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column108 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_5 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_10 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column97 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column98 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column99 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column100 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column101 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column102 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4_10 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_9 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column91 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column92 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column93 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column94 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column95 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column96 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4_9 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_8 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column85 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column86 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column87 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column88 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column89 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column90 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4_8 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_7 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column79 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column80 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column81 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column82 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column83 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column84 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4_7 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_6 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column73 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column74 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column75 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column76 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column77 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column78 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4_6 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_5 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column67 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column68 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column69 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column70 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column71 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column72 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4_5 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_4 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column61 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column62 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column63 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column64 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column65 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column66 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4_4 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_3 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column55 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column56 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column57 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column58 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column59 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column60 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4_3 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_2 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column49 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column50 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column51 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column52 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column53 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column54 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4_2 = New DevComponents.DotNetBar.LabelX()
        Me.lblData_4_1 = New DevComponents.DotNetBar.LabelX()
        Me.data_4_1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column43 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column44 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column45 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column46 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column47 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column48 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_4 = New DevComponents.DotNetBar.LabelX()
        Me.data_3_5 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column37 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column38 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column39 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column40 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column41 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column42 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.data_3_4 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column31 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column32 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column33 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column34 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column35 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column36 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_3_4 = New DevComponents.DotNetBar.LabelX()
        Me.data_3_3 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column25 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column26 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column27 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column28 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column29 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column30 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_3_3 = New DevComponents.DotNetBar.LabelX()
        Me.data_3_2 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column19 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column20 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column21 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column22 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column23 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column24 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_3_2 = New DevComponents.DotNetBar.LabelX()
        Me.data_3_1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column13 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column14 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column15 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column16 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column17 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column18 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_3_1 = New DevComponents.DotNetBar.LabelX()
        Me.lblData_3 = New DevComponents.DotNetBar.LabelX()
        Me.data_2 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column7 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column8 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column9 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column10 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column11 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column12 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_2 = New DevComponents.DotNetBar.LabelX()
        Me.data_1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column1 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column2 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column3 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column4 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column5 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.Column6 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblData_1_1 = New DevComponents.DotNetBar.LabelX()
        Me.lblData_1 = New DevComponents.DotNetBar.LabelX()
        Me.lblData_3_5 = New DevComponents.DotNetBar.LabelX()
        Me.tabBottom = New System.Windows.Forms.TableLayoutPanel()
        Me.lblData_8 = New DevComponents.DotNetBar.LabelX()
        Me.data_8 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column133 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column134 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column135 = New DevComponents.DotNetBar.Controls.DataGridViewIntegerInputColumn()
        Me.Column136 = New DevComponents.DotNetBar.Controls.DataGridViewDoubleInputColumn()
        Me.lblSleva = New DevComponents.DotNetBar.LabelX()
        Me.udSleva = New DevComponents.Editors.IntegerInput()
        Me.lblSlevaCena = New DevComponents.DotNetBar.LabelX()
        Me.lblCenaCelkemData = New DevComponents.DotNetBar.LabelX()
        Me.lblCena = New DevComponents.DotNetBar.LabelX()
        Me.lblCenaData = New DevComponents.DotNetBar.LabelX()
        Me.lblCenaFakturaData = New DevComponents.DotNetBar.LabelX()
        Me.lblCenaCelkem = New DevComponents.DotNetBar.LabelX()
        Me.lblCenaFaktura = New DevComponents.DotNetBar.LabelX()
        Me.dataHeader = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column137 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column138 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column139 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column140 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column141 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.Column142 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.tabItemRevize = New DevComponents.DotNetBar.SuperTabItem()
        Me.tabPanelWebBrowser = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.panelWebBrowser = New System.Windows.Forms.Panel()
        Me.browserWeb = New System.Windows.Forms.WebBrowser()
        Me.barBrowserNavigation = New DevComponents.DotNetBar.Bar()
        Me.btnBrowserPrint = New DevComponents.DotNetBar.ButtonItem()
        Me.btnBrowserStop = New DevComponents.DotNetBar.ButtonItem()
        Me.btnBrowserRefresh = New DevComponents.DotNetBar.ButtonItem()
        Me.btnBrowsrBack = New DevComponents.DotNetBar.ButtonItem()
        Me.btnBrowserNext = New DevComponents.DotNetBar.ButtonItem()
        Me.cbBrowserAdress = New DevComponents.DotNetBar.ComboBoxItem()
        Me.btnBrowserGo = New DevComponents.DotNetBar.ButtonItem()
        Me.tabItemWebBrowser = New DevComponents.DotNetBar.SuperTabItem()
        Me.tabPanelClient = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.browserView = New System.Windows.Forms.WebBrowser()
        Me.tabItemViewBrowser = New DevComponents.DotNetBar.SuperTabItem()
        CType(Me.statusBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ribbonMain.SuspendLayout()
        Me.ribbonPanelSettings.SuspendLayout()
        Me.ribbonPanelRevize.SuspendLayout()
        Me.ribbonPanelAddOn_1.SuspendLayout()
        Me.ribbonPanelAddOn_2.SuspendLayout()
        CType(Me.tabClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabClient.SuspendLayout()
        Me.tabPanelRevize.SuspendLayout()
        Me.tabLayout.SuspendLayout()
        CType(Me.data_7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_3_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.data_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBottom.SuspendLayout()
        CType(Me.data_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udSleva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPanelWebBrowser.SuspendLayout()
        Me.panelWebBrowser.SuspendLayout()
        CType(Me.barBrowserNavigation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPanelClient.SuspendLayout()
        Me.SuspendLayout()
        '
        'ribbonBarFaktura
        '
        Me.ribbonBarFaktura.AutoOverflowEnabled = True
        Me.ribbonBarFaktura.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarFaktura.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarFaktura.ContainerControlProcessDialogKey = True
        Me.ribbonBarFaktura.DialogLauncherVisible = True
        Me.ribbonBarFaktura.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarFaktura.DragDropSupport = True
        Me.ribbonBarFaktura.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnEditDodavatel, Me.btnEditOdberatel, Me.btnEditFakturu})
        Me.ribbonBarFaktura.Location = New System.Drawing.Point(620, 0)
        Me.ribbonBarFaktura.Name = "ribbonBarFaktura"
        Me.ribbonBarFaktura.Size = New System.Drawing.Size(206, 88)
        Me.ribbonBarFaktura.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarFaktura.TabIndex = 2
        Me.ribbonBarFaktura.Text = "Fakturace"
        Me.ribbonBarFaktura.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarFaktura.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnEditDodavatel
        '
        Me.btnEditDodavatel.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnEditDodavatel.CanCustomize = False
        Me.btnEditDodavatel.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnEditDodavatel.Image = My.Resources.Resources.UserDO
        Me.btnEditDodavatel.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEditDodavatel.Name = "btnEditDodavatel"
        Me.btnEditDodavatel.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlD)
        Me.btnEditDodavatel.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnEditDodavatel, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+D", "Pro uložení obsahuje poviné údaje.", "Zobrazí dialog pro nastavení údajů o dodavateli aktivní revizní zprávy.Jeho jmén" & _
                "a,sídla a dalších, včetně doplňkových", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnEditDodavatel.Tag = "0"
        Me.btnEditDodavatel.Text = "Nastavení dodavatele"
        '
        'btnEditOdberatel
        '
        Me.btnEditOdberatel.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnEditOdberatel.CanCustomize = False
        Me.btnEditOdberatel.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnEditOdberatel.Image = My.Resources.Resources.UserOD
        Me.btnEditOdberatel.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEditOdberatel.Name = "btnEditOdberatel"
        Me.btnEditOdberatel.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlB)
        Me.btnEditOdberatel.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnEditOdberatel, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+B", "Pro uložení obsahuje poviné údaje.", "Zobrazí dialog pro nastavení údajů o odběrateli aktivní revizní zprávy.Jeho jmén" & _
                "a,sídla a dalších, včetně doplňkových.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnEditOdberatel.Tag = "1"
        Me.btnEditOdberatel.Text = "Nastavení odběratele"
        '
        'btnEditFakturu
        '
        Me.btnEditFakturu.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnEditFakturu.CanCustomize = False
        Me.btnEditFakturu.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnEditFakturu.Image = My.Resources.Resources.Faktura
        Me.btnEditFakturu.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEditFakturu.Name = "btnEditFakturu"
        Me.btnEditFakturu.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlF)
        Me.btnEditFakturu.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnEditFakturu, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+F", "Pro uložení obsahuje povinné údaje.", "Zobrazí dialog pro nastavení fakturačních údajů aktivní revizní zprávy.Jako čísla fa" & _
                "ktury,data jejího vystavení, způsobu úhrady a dalších, včetně doplňkových.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnEditFakturu.Tag = "2"
        Me.btnEditFakturu.Text = "Fakturační údaje"
        '
        'styleManager
        '
        Me.styleManager.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2007Blue
        Me.styleManager.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer)))
        '
        'cmdSetTheme
        '
        Me.cmdSetTheme.Name = "cmdSetTheme"
        '
        'cmdBrowserToFile
        '
        Me.cmdBrowserToFile.Name = "cmdBrowserToFile"
        '
        'cmdBrowserToWeb
        '
        Me.cmdBrowserToWeb.Name = "cmdBrowserToWeb"
        '
        'statusBar
        '
        Me.statusBar.AccessibleDescription = "DotNetBar Bar (statusBar)"
        Me.statusBar.AccessibleName = "DotNetBar Bar"
        Me.statusBar.AccessibleRole = System.Windows.Forms.AccessibleRole.StatusBar
        Me.statusBar.AntiAlias = True
        Me.statusBar.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.statusBar.CanAutoHide = False
        Me.statusBar.CanDockBottom = False
        Me.statusBar.CanDockLeft = False
        Me.statusBar.CanDockRight = False
        Me.statusBar.CanDockTab = False
        Me.statusBar.CanDockTop = False
        Me.statusBar.CanMove = False
        Me.statusBar.CanReorderTabs = False
        Me.statusBar.CanUndock = False
        Me.statusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.statusBar.DoubleClickBehavior = DevComponents.DotNetBar.eDoubleClickBarBehavior.Undock
        Me.statusBar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.statusBar.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption
        Me.statusBar.IsMaximized = False
        Me.statusBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblInfo, Me.lblIris, Me.lblStatusSeparator, Me.sliderZoom})
        Me.statusBar.Location = New System.Drawing.Point(5, 673)
        Me.statusBar.Margin = New System.Windows.Forms.Padding(0)
        Me.statusBar.MinimumSize = New System.Drawing.Size(0, 25)
        Me.statusBar.Name = "statusBar"
        Me.statusBar.SaveLayoutChanges = False
        Me.statusBar.Size = New System.Drawing.Size(1014, 25)
        Me.statusBar.Stretch = True
        Me.statusBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.statusBar.TabIndex = 2
        Me.statusBar.TabStop = False
        '
        'lblInfo
        '
        Me.lblInfo.AutoCollapseOnClick = False
        Me.lblInfo.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.lblInfo.CanCustomize = False
        Me.lblInfo.FontBold = True
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Text = "|"
        Me.lblInfo.TextAlignment = System.Drawing.StringAlignment.Far
        Me.lblInfo.Width = 72
        '
        'lblIris
        '
        Me.lblIris.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.lblIris.Name = "lblIris"
        Me.lblIris.Text = "Legal Copyright © 2016 Fabrikam Technika s.r.o. All Rights Reserved"
        Me.lblIris.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblStatusSeparator
        '
        Me.lblStatusSeparator.FontBold = True
        Me.lblStatusSeparator.Name = "lblStatusSeparator"
        Me.lblStatusSeparator.Text = "|"
        Me.lblStatusSeparator.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'sliderZoom
        '
        Me.sliderZoom.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Center
        Me.sliderZoom.Minimum = -100
        Me.sliderZoom.Name = "sliderZoom"
        Me.sliderZoom.Step = 10
        Me.sliderZoom.Text = "100 %"
        Me.sliderZoom.Value = 0
        Me.sliderZoom.Width = 170
        '
        'ribbonMain
        '
        Me.ribbonMain.AutoExpand = False
        Me.ribbonMain.AutoKeyboardExpand = False
        Me.ribbonMain.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonMain.CanCustomize = False
        Me.ribbonMain.CaptionVisible = True
        Me.ribbonMain.Controls.Add(Me.ribbonPanelSettings)
        Me.ribbonMain.Controls.Add(Me.ribbonPanelRevize)
        Me.ribbonMain.Controls.Add(Me.ribbonPanelAddOn_1)
        Me.ribbonMain.Controls.Add(Me.ribbonPanelAddOn_2)
        Me.ribbonMain.Dock = System.Windows.Forms.DockStyle.Top
        Me.ribbonMain.EnableQatPlacement = False
        Me.ribbonMain.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ribbonMain.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ribbonTabRevize, Me.ribbonTabSettings, Me.ribbonTabAddOn_1, Me.ribbonTabAddOn_2, Me.btnScheme})
        Me.ribbonMain.KeyTipsFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ribbonMain.Location = New System.Drawing.Point(5, 1)
        Me.ribbonMain.Margin = New System.Windows.Forms.Padding(0)
        Me.ribbonMain.MdiSystemItemVisible = False
        Me.ribbonMain.Name = "ribbonMain"
        Me.ribbonMain.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.ribbonMain.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnApplication})
        Me.ribbonMain.RibbonStripFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ribbonMain.Size = New System.Drawing.Size(1014, 154)
        Me.ribbonMain.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonMain.SystemText.MaximizeRibbonText = "&Maximalizovat Pás karet"
        Me.ribbonMain.SystemText.MinimizeRibbonText = "Mi&nimalizovat Pás karet"
        Me.ribbonMain.SystemText.QatAddItemText = "Přid&at do panelu Rychlý přístup"
        Me.ribbonMain.SystemText.QatCustomizeMenuLabel = "<b>Přizpůsobit panel Rychlý přístup</b>"
        Me.ribbonMain.SystemText.QatCustomizeText = "&Přizpůsobit panel Rychlý přístup"
        Me.ribbonMain.SystemText.QatDialogAddButton = "Přid&at >>"
        Me.ribbonMain.SystemText.QatDialogCancelButton = "Storno"
        Me.ribbonMain.SystemText.QatDialogCaption = "Přizpůsobit panel Rychlý přístup"
        Me.ribbonMain.SystemText.QatDialogCategoriesLabel = "Přidat příkaz z:"
        Me.ribbonMain.SystemText.QatDialogOkButton = "OK"
        Me.ribbonMain.SystemText.QatDialogPlacementCheckbox = "Zobrazit panel Rychlý přístup pod Pásem karet"
        Me.ribbonMain.SystemText.QatDialogRemoveButton = "Odeb&rat"
        Me.ribbonMain.SystemText.QatPlaceAboveRibbonText = "Zobrazit Panel rychlý přístup nad Pásem karet"
        Me.ribbonMain.SystemText.QatPlaceBelowRibbonText = "Zobrazit panel Rychlý přístup pod &Pásem karet"
        Me.ribbonMain.SystemText.QatRemoveItemText = "Odeb&rat z panelu Rychlý přístup"
        Me.ribbonMain.TabGroupHeight = 17
        Me.ribbonMain.TabGroups.AddRange(New DevComponents.DotNetBar.RibbonTabItemGroup() {Me.ribbonTabGroup})
        Me.ribbonMain.TabGroupsVisible = True
        Me.ribbonMain.TabIndex = 27
        Me.ribbonMain.UseCustomizeDialog = False
        '
        'ribbonPanelSettings
        '
        Me.ribbonPanelSettings.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonPanelSettings.Controls.Add(Me.ribbonBarAbout)
        Me.ribbonPanelSettings.Controls.Add(Me.ribbonBarLicence)
        Me.ribbonPanelSettings.Controls.Add(Me.ribbonBarArchive)
        Me.ribbonPanelSettings.Controls.Add(Me.ribbonBarSettings)
        Me.ribbonPanelSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ribbonPanelSettings.Location = New System.Drawing.Point(0, 60)
        Me.ribbonPanelSettings.Name = "ribbonPanelSettings"
        Me.ribbonPanelSettings.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.ribbonPanelSettings.Size = New System.Drawing.Size(1014, 91)
        Me.ribbonPanelSettings.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelSettings.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelSettings.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonPanelSettings.TabIndex = 2
        '
        'ribbonBarAbout
        '
        Me.ribbonBarAbout.AutoOverflowEnabled = True
        Me.ribbonBarAbout.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarAbout.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarAbout.ContainerControlProcessDialogKey = True
        Me.ribbonBarAbout.DialogLauncherVisible = True
        Me.ribbonBarAbout.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarAbout.DragDropSupport = True
        Me.ribbonBarAbout.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnKeymap, Me.btnAbout})
        Me.ribbonBarAbout.Location = New System.Drawing.Point(682, 0)
        Me.ribbonBarAbout.Name = "ribbonBarAbout"
        Me.ribbonBarAbout.Size = New System.Drawing.Size(139, 88)
        Me.ribbonBarAbout.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarAbout.TabIndex = 8
        Me.ribbonBarAbout.Text = "Aplikace"
        Me.ribbonBarAbout.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarAbout.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnKeymap
        '
        Me.btnKeymap.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnKeymap.Command = Me.cmdBrowserToFile
        Me.btnKeymap.CommandParameter = "shortcuts.htm"
        Me.btnKeymap.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnKeymap.Image = My.Resources.Resources.Keymap
        Me.btnKeymap.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnKeymap.Name = "btnKeymap"
        Me.btnKeymap.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.btnKeymap.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnKeymap, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+X", "Seznam je seřazen dle kategorií.", "Zobrazí seznam všech klávesových zkratek, použitých v aplikaci.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnKeymap.Text = "Klávesové zkratky"
        '
        'btnAbout
        '
        Me.btnAbout.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnAbout.CanCustomize = False
        Me.btnAbout.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnAbout.Image = My.Resources.Resources.About
        Me.btnAbout.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlF1)
        Me.btnAbout.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnAbout, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+F1", "Nezobrazuje stav licence.", "Zobrazí souhrnné informace o aplikaci a podpoře produktu.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnAbout.Text = "Informace   o aplikaci"
        '
        'ribbonBarLicence
        '
        Me.ribbonBarLicence.AutoOverflowEnabled = True
        Me.ribbonBarLicence.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarLicence.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarLicence.ContainerControlProcessDialogKey = True
        Me.ribbonBarLicence.DialogLauncherVisible = True
        Me.ribbonBarLicence.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarLicence.DragDropSupport = True
        Me.ribbonBarLicence.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnLicenceUser, Me.btnLicenceEula})
        Me.ribbonBarLicence.Location = New System.Drawing.Point(545, 0)
        Me.ribbonBarLicence.Name = "ribbonBarLicence"
        Me.ribbonBarLicence.Size = New System.Drawing.Size(137, 88)
        Me.ribbonBarLicence.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarLicence.TabIndex = 7
        Me.ribbonBarLicence.Text = "Licence"
        Me.ribbonBarLicence.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarLicence.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnLicenceUser
        '
        Me.btnLicenceUser.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnLicenceUser.CanCustomize = False
        Me.btnLicenceUser.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnLicenceUser.Image = My.Resources.Resources.Licence
        Me.btnLicenceUser.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnLicenceUser.Name = "btnLicenceUser"
        Me.btnLicenceUser.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlL)
        Me.btnLicenceUser.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnLicenceUser, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+L", "Obsahuje povinné údaje", "Umožňuje nastavit informace o oprávněném uživateli aplikace zejména vložení licenčn" & _
                "ího klíče.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnLicenceUser.Text = "Licenční uživatel"
        '
        'btnLicenceEula
        '
        Me.btnLicenceEula.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnLicenceEula.CanCustomize = False
        Me.btnLicenceEula.Command = Me.cmdBrowserToFile
        Me.btnLicenceEula.CommandParameter = "eula.htm"
        Me.btnLicenceEula.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnLicenceEula.Image = My.Resources.Resources.Podminky
        Me.btnLicenceEula.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnLicenceEula.Name = "btnLicenceEula"
        Me.btnLicenceEula.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlM)
        Me.btnLicenceEula.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnLicenceEula, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+M", "Doporučeno číst velmi pozorně !", "Zobrazí souhrnné licenční podmínky produktu. Obsahuje dohodu s koncovým uživatelem " & _
                "o používání software.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnLicenceEula.Text = "Licenční podmínky"
        '
        'ribbonBarArchive
        '
        Me.ribbonBarArchive.AutoOverflowEnabled = True
        Me.ribbonBarArchive.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarArchive.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarArchive.ContainerControlProcessDialogKey = True
        Me.ribbonBarArchive.DialogLauncherVisible = True
        Me.ribbonBarArchive.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarArchive.DragDropSupport = True
        Me.ribbonBarArchive.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnArchiveCreate, Me.btnArchiveOpen, Me.btnArchiveDelete})
        Me.ribbonBarArchive.Location = New System.Drawing.Point(346, 0)
        Me.ribbonBarArchive.Name = "ribbonBarArchive"
        Me.ribbonBarArchive.Size = New System.Drawing.Size(199, 88)
        Me.ribbonBarArchive.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarArchive.TabIndex = 6
        Me.ribbonBarArchive.Text = "Možnosti archivace"
        Me.ribbonBarArchive.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarArchive.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnArchiveCreate
        '
        Me.btnArchiveCreate.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnArchiveCreate.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnArchiveCreate.Image = My.Resources.Resources.ArchiveNew
        Me.btnArchiveCreate.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnArchiveCreate.Name = "btnArchiveCreate"
        Me.btnArchiveCreate.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlY)
        Me.btnArchiveCreate.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnArchiveCreate, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+Y", "Velikost archivu je omezena na 4GB", "Umožní vytvoření nového komprimovaného archivu, obsahujícího soubory Revizních zpráv " & _
                "a uživatelsky definovaných Ceníků.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnArchiveCreate.Text = "Vytvořit Archiv"
        '
        'btnArchiveOpen
        '
        Me.btnArchiveOpen.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnArchiveOpen.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnArchiveOpen.Image = My.Resources.Resources.Archive
        Me.btnArchiveOpen.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnArchiveOpen.Name = "btnArchiveOpen"
        Me.btnArchiveOpen.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.btnArchiveOpen.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnArchiveOpen, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+A", "Obsahují Revizní zprávy a Ceníky", "Umožňuje komplexní práci s datovými archivy. Vytváření, úpravy, extrakci apod.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnArchiveOpen.Text = "Spravovat Archiv"
        '
        'btnArchiveDelete
        '
        Me.btnArchiveDelete.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnArchiveDelete.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnArchiveDelete.Image = My.Resources.Resources.ArchiveDelete
        Me.btnArchiveDelete.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnArchiveDelete.Name = "btnArchiveDelete"
        Me.btnArchiveDelete.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlQ)
        Me.btnArchiveDelete.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnArchiveDelete, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+Q", "Opatrně, změny nelze vrátit zpět !", "Zobrazí dialog výběru seznamu souborů archivů pro jejich odstanění z disku.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnArchiveDelete.Text = "Smazat Archiv"
        '
        'ribbonBarSettings
        '
        Me.ribbonBarSettings.AutoOverflowEnabled = True
        Me.ribbonBarSettings.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarSettings.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarSettings.ContainerControlProcessDialogKey = True
        Me.ribbonBarSettings.DialogLauncherVisible = True
        Me.ribbonBarSettings.Dock = System.Windows.Forms.DockStyle.Left
        Me.ribbonBarSettings.DragDropSupport = True
        Me.ribbonBarSettings.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnCenikEdit, Me.btnCenikOpen, Me.btnCenikSave, Me.btnCenikDelete, Me.btnCenikDefault})
        Me.ribbonBarSettings.Location = New System.Drawing.Point(3, 0)
        Me.ribbonBarSettings.Name = "ribbonBarSettings"
        Me.ribbonBarSettings.Size = New System.Drawing.Size(343, 88)
        Me.ribbonBarSettings.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ribbonBarSettings.TabIndex = 0
        Me.ribbonBarSettings.Text = "Možnosti ceníku"
        Me.ribbonBarSettings.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ribbonBarSettings.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'btnCenikEdit
        '
        Me.btnCenikEdit.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.btnCenikEdit.CanCustomize = False
        Me.btnCenikEdit.FixedSize = New System.Drawing.Size(64, 68)
        Me.btnCenikEdit.Image = My.Resources.Resources.Table
        Me.btnCenikEdit.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCenikEdit.Name = "btnCenikEdit"
        Me.btnCenikEdit.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlE)
        Me.btnCenikEdit.SubItemsExpandWidth = 14
        Me.sharedToolTip.SetSuperTooltip(Me.btnCenikEdit, New DevComponents.DotNetBar.SuperTooltipInfo("Ctrl+E", "Změny nemají vliv na již uložené záznamy", "Umožňuje komplexní práci s položkami Ceníku.Lze nastavovat koeficienty navýšení,hro" & _
                "madné úpravy cen, nebo jen změny jednotlivých položek.", Nothing, My.Resources.Resources.Info16, DevComponents.DotNetBar.eTooltipColor.Office2010))
        Me.btnCenikEdit.Text = "Spravovat Ceník"
        '
        'btnCenikOpen
        '
        Me.btnCenikOpen.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
