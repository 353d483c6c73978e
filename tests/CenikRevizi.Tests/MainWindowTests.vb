Imports CenikRevizi
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

<Collection("UI")>
Public Class MainWindowTests
    Inherits MainWindowTest

    <Fact>
    Public Sub StartShowsRibbonGridsFromDefaultListAndAsksForLicence()
        File.WriteAllText(Path.Combine(Directory.CreateDirectory(CSTRING_APP_DATA_PATH).FullName, "stara.rzf"), "x")
        Directory.Delete(CSTRING_APP_USER_PATH)
        Dim pMain As frmMain
        ' The window opens inside the DialogAnswer scope, which is expected to answer the startup
        ' prompt with No; the scope ends before any assertion runs.
        Using pAnswer As New DialogAnswer(DialogResult.No)
            pMain = MainWindow.Open()
        End Using
        Assert.True(File.Exists(Path.Combine(CSTRING_APP_DATA_PATH, "default.rzc")))
        Assert.True(File.Exists(Path.Combine(CSTRING_APP_USER_PATH, "stara.rzf")))
        Assert.Equal(CSTRING_APP_TITLE & " - [ výchozí ]", pMain.Text)
        Dim pRibbon As RibbonControl = GetMember(pMain, "ribbonMain")
        Assert.Equal({"Revize", "Nastavení", "Vyhlášky a zákony", "Nařízení a doplňky"},
                     pRibbon.Items.OfType(Of RibbonTabItem).Select(Function(t) t.Text).ToArray())
        Assert.True(DirectCast(GetMember(pMain, "ribbonTabRevize"), RibbonTabItem).Checked)
        ' Grid cells are indexed as (column, row), so row 0 holds the first price-list item and
        ' column 4 holds its unit price of 82.
        Assert.Equal("přípojková skříň", pMain.data_1(1, 0).Value)
        Assert.Equal(82.0, pMain.data_1(4, 0).Value)
        Assert.Equal("107003", pMain.data_8(0, 2).Value)
        Assert.Equal("Revizní zpráva - Beze jména", DirectCast(GetMember(pMain, "tabItemRevize"), SuperTabItem).Text)
    End Sub

    <Fact>
    Public Sub EveryRibbonButtonLiesInsideTheRibbon()
        Dim pMain As frmMain = MainWindow.Open()
        Dim pRibbon As RibbonControl = GetMember(pMain, "ribbonMain")
        ' Tabs are copied into an array first, so clicking a tab cannot disturb enumeration of the
        ' live item collection.
        For Each pTab As RibbonTabItem In pRibbon.Items.OfType(Of RibbonTabItem)().ToArray()
            pTab.RaiseClick()
            ' Pumping messages after the click lets the tab's panel lay out its bars before any
            ' bounds are measured.
            Pump()
            For Each pBar As RibbonBar In pTab.Panel.Controls.OfType(Of RibbonBar)()
                For Each pButton As ButtonItem In pBar.Items.OfType(Of ButtonItem)()
                    ' Tlačítko leží celé v každém rodiči až po pás karet.
                    Dim pView As Control = pBar.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)()).Single(Function(c) c.Tag Is pButton)
                    ' Screen coordinates make the button's rectangle comparable with the client
                    ' area of each ancestor.
                    Dim pArea As Rectangle = pView.RectangleToScreen(pView.ClientRectangle)
                    Dim pParent As Control = pView.Parent
                    Do
                        Assert.True(pParent.RectangleToScreen(pParent.ClientRectangle).Contains(pArea), pButton.Name & " v " & pParent.Name)
                        ' The walk stops at the ribbon, so containers above it are not checked.
                        If pParent Is pRibbon Then Exit Do
                        pParent = pParent.Parent
                    Loop
                Next
            Next
        Next
    End Sub

    <Fact>
    Public Sub QuantityGivesLineTotalBandFeeDiscountAndRoundedInvoice()
        Dim pMain As frmMain = MainWindow.Open()
        TypeIntoCell(pMain.data_1, 3, 0, "5")          ' 5 x 82 = 410
        Assert.Equal(410D, pMain.data_1(5, 0).Value)
        Assert.Equal("410,00 Kč", DirectCast(GetMember(pMain, "lblCenaData"), LabelX).Text)
        Assert.Equal(123.0, pMain.data_8(3, 0).Value)    ' do 500 Kč: 30 %
        pMain.udSleva.Value = 5                          ' (410 + 123) * 0,95 = 506,35
        Assert.Equal("506,35 Kč", DirectCast(GetMember(pMain, "lblCenaCelkemData"), LabelX).Text)
        ' 506,35 becomes 507,00, so the invoice amount is rounded up to whole crowns, not to the
        ' nearest crown.
        Assert.Equal("507,00 Kč", DirectCast(GetMember(pMain, "lblCenaFakturaData"), LabelX).Text)
        Assert.True(pMain.Revize.IsChanged)
    End Sub
End Class
