Imports CenikRevizi
Imports DevComponents.DotNetBar

''' <summary>Doklady a záložky prohlížeče (úlohy 9, 16, 17, 18); WebBrowser nemá pod Mono jádro.</summary>
<Collection("UI")>
Public Class BrowserTabTests
    Inherits MainWindowTest

    ''' <summary>
    ''' The main tab host is private, so it is looked up by its member name.
    ''' </summary>
    Private Function pTabs(ByVal pMain As frmMain) As SuperTabControl
        Return GetMember(pMain, "tabClient")
    End Function

    <Fact>
    Public Sub StatementAndInvoiceOpenTheViewTabBehindLicence()
        Dim pMain As frmMain = MainWindow.Open()
        Using pAnswer As New DialogAnswer(DialogResult.No)
            ClickItem(pMain, "btnPrintFile")
            Assert.Equal({CSTRING_FILE_PROMT_TITLE_SAVED}, pAnswer.Captions)
        End Using
        Assert.False(DirectCast(GetMember(pMain, "tabItemViewBrowser"), SuperTabItem).Visible)

        ' Setting the licence flag directly unlocks the print path in the same window without
        ' reopening it.
        SetMember(pMain, "m_pIsAppFull", True)
        pMain.Revize.Odberatel.Name = "Obec Lhota"
        TypeIntoCell(pMain.data_1, 3, 0, "2")
        TypeIntoCell(pMain.data_7_2, 1, 0, "kabel")
        TypeIntoCell(pMain.data_7_2, 4, 0, "10")
        TypeIntoCell(pMain.data_7_2, 3, 0, "5")
        ' The report tab is reselected before each click, so every pass shows that this button
        ' alone switched to the view tab.
        For Each sButton As String In {"btnPrintFile", "btnPrintDoklad", "btnQuickView", "btnAppPrintFile", "btnAppPrintDoklad"}
            pTabs(pMain).SelectedTab = GetMember(pMain, "tabItemRevize")
            ClickItem(pMain, sButton)
            Assert.Same(GetMember(pMain, "tabItemViewBrowser"), pTabs(pMain).SelectedTab)
            ' The browser takes over the clicked button's Tag, which tells which document it is
            ' showing.
            Assert.Equal(DirectCast(GetMember(pMain, sButton), BaseItem).Tag, DirectCast(GetMember(pMain, "browserView"), WebBrowser).Tag)
        Next
        ' The view tab opens at the default zoom.
        Assert.Equal("100 %", DirectCast(GetMember(pMain, "sliderZoom"), SliderItem).Text)
    End Sub

    <Fact>
    Public Sub LawButtonOpensItsShippedPageInOneClosableTab()
        Dim pMain As frmMain = MainWindow.Open()
        Dim pButton As ButtonItem = GetMember(pMain, "btnZ262_06")
        Dim nTabs As Integer = pTabs(pMain).Tabs.Count
        ' Clicking twice must add only one tab, so the second click reuses the tab the first one
        ' made.
        pButton.RaiseClick() : Pump()
        pButton.RaiseClick() : Pump()
        Assert.Equal(nTabs + 1, pTabs(pMain).Tabs.Count)
        Dim pTab As SuperTabItem = pTabs(pMain).SelectedTab
        Assert.Equal(pButton.Text, pTab.Text)
        Assert.IsType(Of WebBrowser)(pTab.AttachedControl.Controls(0))
        ' Closing a law tab removes it and returns the selection to the report.
        pTabs(pMain).CloseTab(pTab) : Pump()
        Assert.Equal(nTabs, pTabs(pMain).Tabs.Count)
        Assert.Same(GetMember(pMain, "tabItemRevize"), pTabs(pMain).SelectedTab)

        ' The shipped pages sit in a Data folder beside the application assembly, and each
        ' button's CommandParameter names its file there.
        Dim sData As String = Path.Combine(Path.GetDirectoryName(GetType(frmMain).Assembly.Location), "Data")
        For Each pItem As ButtonItem In {"btnZ262_06", "btnV73_10", "btnN17_03", "btnKeymap", "btnLicenceEula"}.Select(Function(n) GetMember(pMain, n))
            Assert.True(File.Exists(Path.Combine(sData, CStr(pItem.CommandParameter))), CStr(pItem.CommandParameter))
        Next
        Assert.Contains("<title>Zákon č. 262/2006 Sb</title>", File.ReadAllText(Path.Combine(sData, "Z2622006.htm")))
        Assert.Contains("<td>Ctrl+N</td><td>Nový záznam</td>", File.ReadAllText(Path.Combine(sData, "shortcuts.htm")))
    End Sub

    <Fact>
    Public Sub WebLinkAndGoOpenTheWebTabWhichHidesInsteadOfClosing()
        Dim pMain As frmMain = MainWindow.Open()
        Dim pWebTab As SuperTabItem = GetMember(pMain, "tabItemWebBrowser")
        ClickItem(pMain, "btnWebSUIP")
        Assert.True(pWebTab.Visible)
        Assert.Same(pWebTab, pTabs(pMain).SelectedTab)
        Assert.Equal("Státní úřad inspekce práce", pWebTab.Text)
        Assert.Equal("http://www.suip.cz/", DirectCast(GetMember(pMain, "cbBrowserAdress"), ComboBoxItem).Text)

        ' Typing an address and pressing Go replaces the site name on the tab with a generic
        ' caption.
        DirectCast(GetMember(pMain, "cbBrowserAdress"), ComboBoxItem).Text = "www.ticr.eu"
        ClickItem(pMain, "btnBrowserGo")
        Assert.Equal("On - line web ...", pWebTab.Text)

        Dim nTabs As Integer = pTabs(pMain).Tabs.Count
        ' The web tab is not removed when closed: the tab count stays the same and the tab is only
        ' hidden.
        pTabs(pMain).CloseTab(pWebTab) : Pump()
        Assert.Equal(nTabs, pTabs(pMain).Tabs.Count)
        Assert.False(pWebTab.Visible)
        Assert.Same(GetMember(pMain, "tabItemRevize"), pTabs(pMain).SelectedTab)
    End Sub

    <Fact>
    Public Sub ZoomIsKeptPerBrowserTabAndOffOnTheReport()
        Dim pMain As frmMain = MainWindow.Open()
        Dim pSlider As SliderItem = GetMember(pMain, "sliderZoom")
        ' Zoom is disabled on the report tab and becomes active once a browser tab is selected.
        Assert.False(pSlider.Enabled)
        ClickItem(pMain, "btnWebSUIP")
        Assert.True(pSlider.Enabled)
        Using pAnswer As New DialogAnswer(DialogResult.OK)
            ' The slider value is an offset from 100 %, so 30 reads as 130 %, and the web tab
            ' stores 30 in its Tag.
            pSlider.Value = 30 : Pump()
            Assert.Single(pAnswer.Captions)                  ' PerformZoom: ActiveX pod Mono není
        End Using
        Assert.Equal("130 %", pSlider.Text)
        Assert.Equal(30, DirectCast(GetMember(pMain, "tabItemWebBrowser"), SuperTabItem).Tag)

        ' A newly opened law tab starts at offset 0, and going back to the web tab restores 30
        ' from its Tag.
        ClickItem(pMain, "btnZ262_06")
        Assert.Equal(0, pSlider.Value)
        pTabs(pMain).SelectedTab = GetMember(pMain, "tabItemWebBrowser") : Pump()
        Assert.Equal(30, pSlider.Value)
        Assert.Equal("130 %", pSlider.Text)
        pTabs(pMain).SelectedTab = GetMember(pMain, "tabItemRevize") : Pump()
        ' The report tab shows 100 % and switches the slider off again.
        Assert.Equal("100 %", pSlider.Text)
        Assert.False(pSlider.Enabled)
    End Sub
End Class
