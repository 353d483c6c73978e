Imports CenikRevizi
Imports DevComponents.DotNetBar

''' <summary>Nová, otevřená, uložená a smazaná revize z hlavního okna (úlohy 5, 6, 7).</summary>
<Collection("UI")>
Public Class BillingFileTests
    Inherits MainWindowTest

    Private Function pWriteBilling(ByVal sName As String) As String
        Dim pRevize As CRevize = NewBilling()
        pRevize.Odberatel.Name = "Obec Lhota"
        pRevize.Cenik.Work(2).Pocet = 3
        Dim sFile As String = Path.Combine(CSTRING_APP_USER_PATH, sName & ".rzf")
        pRevize.WriteToFile(sFile)
        Return sFile
    End Function

    <Fact>
    Public Sub OpenBillingFillsGridsTotalsAndTitle()
        Dim sFile As String = pWriteBilling("Lhota")
        Dim pMain As frmMain = MainWindow.Open()
        ' The OK answer with the file path drives the open dialog, so the file written above is
        ' what gets loaded.
        Using New DialogAnswer(DialogResult.OK, sFile)
            ClickItem(pMain, "btnRevizeOpen")
        End Using
        Assert.Equal(3, pMain.data_1(3, 1).Value)
        ' Column 5 of row 1 holds the priced total for the 3 units loaded from the file.
        Assert.Equal(303D, pMain.data_1(5, 1).Value)
        Assert.Equal("Revizní zpráva - Lhota", DirectCast(GetMember(pMain, "tabItemRevize"), SuperTabItem).Text)
        ' A freshly opened file counts as saved, which the title marks with this suffix and the
        ' false IsChanged below.
        Assert.Equal(CSTRING_APP_TITLE & " - [ uložený s revizí ]", pMain.Text)
        Assert.Equal("Obec Lhota", pMain.Revize.Odberatel.Name)
        Assert.False(pMain.Revize.IsChanged)

        ' Smazání množství je úprava, kterou je třeba uložit.
        pMain.data_1.CurrentCell = pMain.data_1(3, 1)
        ' OnKeyDown is called directly so Delete goes through the grid's own key handling, as a
        ' real key press would.
        Invoke(pMain.data_1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal(0, pMain.data_1(3, 1).Value)
        Assert.True(pMain.Revize.IsChanged)
    End Sub

    <Fact>
    Public Sub NewAsksToSaveChangesAndClearsGridsAndTotals()
        Dim pMain As frmMain = MainWindow.Open()
        TypeIntoCell(pMain.data_1, 3, 0, "2")
        Using pAnswer As New DialogAnswer(DialogResult.No)
            ClickItem(pMain, "btnRevizeNew")
            ' Exactly one dialog is expected, the save-changes prompt, because the typed quantity
            ' made the billing dirty; answering No discards it.
            Assert.Equal({CSTRING_FILE_PROMT_TITLE_SAVED}, pAnswer.Captions)
        End Using
        Assert.Equal(0, pMain.data_1(3, 0).Value)
        Assert.Equal("0,00 Kč", DirectCast(GetMember(pMain, "lblCenaFakturaData"), DevComponents.DotNetBar.LabelX).Text)
        Assert.False(pMain.Revize.IsChanged)
    End Sub

    <Fact>
    Public Sub DeleteOfOpenedBillingRemovesItsFileOnlyWhenConfirmed()
        ' A separate file name keeps this test's deletion from touching the file of the opening
        ' test.
        Dim sFile As String = pWriteBilling("Smazat")
        Dim pMain As frmMain = MainWindow.Open()
        Using New DialogAnswer(DialogResult.OK, sFile)
            ClickItem(pMain, "btnRevizeOpen")
        End Using
        ' Declining the confirmation must leave the file on disk.
        Using New DialogAnswer(DialogResult.No)
            ClickItem(pMain, "btnRevizeDelete")
        End Using
        Assert.True(File.Exists(sFile))
        Using New DialogAnswer(DialogResult.Yes)
            ClickItem(pMain, "btnRevizeDelete")
        End Using
        Assert.False(File.Exists(sFile))
        ' After a confirmed delete, the window falls back to an unnamed billing with empty
        ' quantities.
        Assert.Equal("Beze jména", pMain.Revize.Name)
        Assert.Equal(0, pMain.data_1(3, 1).Value)
    End Sub

    <Fact>
    Public Sub SaveInDemoModeAsksForLicenceAndWritesNothing()
        Dim pMain As frmMain = MainWindow.Open()
        ' Without a licence, save only raises the licence prompt; the path is offered so a save
        ' dialog could not stall the test if one appeared.
        Using pAnswer As New DialogAnswer(DialogResult.No, Path.Combine(CSTRING_APP_USER_PATH, "demo.rzf"))
            ClickItem(pMain, "btnRevizeSave")
            Assert.Equal({CSTRING_FILE_PROMT_TITLE_SAVED}, pAnswer.Captions)
        End Using
        ' The user folder is expected to hold no billing files, so any write would show up here.
        Assert.Empty(Directory.GetFiles(CSTRING_APP_USER_PATH, "*.rzf"))
    End Sub

    <Fact>
    Public Sub SaveBehindLicenceWritesBillingThatOpensAgain()
        Dim pMain As frmMain = MainWindow.Open(bLicensed:=True)
        TypeIntoCell(pMain.data_1, 3, 2, "4")
        ' This name differs from the default "Beze jména" only in letter case, and saving under it
        ' still writes nothing.
        Dim sReserved As String = Path.Combine(CSTRING_APP_USER_PATH, "beze JMÉNA.rzf")
        Using New DialogAnswer(DialogResult.OK, sReserved)
            ClickItem(pMain, "btnRevizeSave")
        End Using
        Assert.False(File.Exists(sReserved))
        Dim sFile As String = Path.Combine(CSTRING_APP_USER_PATH, "Dům 7.rzf")
        Using New DialogAnswer(DialogResult.OK, sFile)
            ClickItem(pMain, "btnRevizeSave")
        End Using
        Assert.Equal("Revizní zpráva - Dům 7", DirectCast(GetMember(pMain, "tabItemRevize"), SuperTabItem).Text)
        Assert.False(pMain.Revize.IsChanged)

        ' A fresh billing proves the quantity was written to disk rather than kept in the window.
        Dim pRead As CRevize = NewBilling()
        Assert.True(pRead.LoadFromFile(sFile))
        Assert.Equal(4, pRead.Cenik.Work(3).Pocet)
        Assert.Equal(820.0, pMain.Revize.Faktura.Cena)   ' 656 Kč + 25 % (pásmo 500 až 2000 Kč)
    End Sub
End Class
