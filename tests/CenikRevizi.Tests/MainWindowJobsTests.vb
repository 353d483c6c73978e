Imports CenikRevizi
Imports DevComponents.DotNetBar
Imports Microsoft.Win32

''' <summary>Ceníky, vzhled, konec, klávesové zkratky, klávesy mřížek a vlastní položky (úlohy 2, 3, 10, 14, 20, 21).</summary>
<Collection("UI")>
Public Class MainWindowJobsTests
    Inherits MainWindowTest

    ''' <summary>
    ''' Labels are private members of frmMain, so their text is read by reflection.
    ''' </summary>
    Private Function pLabel(ByVal pMain As frmMain, ByVal sName As String) As String
        Return DirectCast(GetMember(pMain, sName), LabelX).Text
    End Function

    <Fact>
    Public Sub OpenedPriceListRepricesAndDefaultListComesBack()
        Dim pMain As frmMain = MainWindow.Open()
        ' Quantity 2 on row 0 shows that opening another list keeps quantities and only changes
        ' Cena.
        TypeIntoCell(pMain.data_1, 3, 0, "2")
        Dim pCenik As New CCenik
        Using New DialogAnswer(DialogResult.OK)
            pCenik.LoadFromDefaultFile()
        End Using
        ' Work(1) Cena 100 appears on data_1 row 0. The row total is 2 × 100 = 200, and the sum
        ' label shows it formatted for cs-CZ as "200,00 Kč".
        pCenik.Work(1).Cena = 100
        Dim sFile As String = Path.Combine(CSTRING_APP_USER_PATH, "Dražší.rzc")
        pCenik.WriteToFile(sFile)

        Using New DialogAnswer(DialogResult.OK, sFile)
            ClickItem(pMain, "btnCenikOpen")
        End Using
        Assert.Equal(100.0, pMain.data_1(4, 0).Value)
        Assert.Equal(200D, pMain.data_1(5, 0).Value)
        Assert.Equal("200,00 Kč", pLabel(pMain, "lblCenaData"))
        ' The title carries the opened list's file name without extension.
        Assert.Equal(CSTRING_APP_TITLE & " - [ Dražší ]", pMain.Text)

        ' Ceník uložený s revizí není otevřený soubor ceníku: ten se nesmaže.
        Dim pRevize As CRevize = NewBilling()
        pRevize.Cenik.Work(1).Pocet = 2
        Dim sBilling As String = Path.Combine(CSTRING_APP_USER_PATH, "Lhota.rzf")
        pRevize.WriteToFile(sBilling)
        Using New DialogAnswer(DialogResult.OK, sBilling)
            ClickItem(pMain, "btnRevizeOpen")
        End Using
        Using New DialogAnswer(DialogResult.Yes)
            ClickItem(pMain, "btnCenikDelete")
        End Using
        Assert.True(File.Exists(sFile))

        ' The default list brings Work(1) Cena back to 82, and the sum becomes 2 × 82 = 164
        ' because the quantity 2 is kept.
        ClickItem(pMain, "btnCenikDefault")
        Assert.Equal(82.0, pMain.data_1(4, 0).Value)
        Assert.Equal("164,00 Kč", pLabel(pMain, "lblCenaData"))
        Assert.Equal(CSTRING_APP_TITLE & " - [ výchozí ]", pMain.Text)
    End Sub

    <Fact>
    Public Sub UnsavedListIsSavedUnderValidNameOnlyAndCanBeDeleted()
        Dim pMain As frmMain = MainWindow.Open()
        ' With only the default list open, there is nothing to delete, and exactly one message box
        ' appears.
        Using pAnswer As New DialogAnswer(DialogResult.OK)
            ClickItem(pMain, "btnCenikDelete")
            Assert.Single(pAnswer.Captions)
        End Using
        pMain.Revize.Cenik.Name = "neuložený"
        ' Saving under default.rzc is refused: two modal windows appear and no file is written. A
        ' valid name then saves the list and names the title after it.
        Using pAnswer As New DialogAnswer(DialogResult.OK, Path.Combine(CSTRING_APP_USER_PATH, "default.rzc"))
            ClickItem(pMain, "btnCenikSave")
            Assert.Equal(2, pAnswer.Captions.Count)
        End Using
        Assert.False(File.Exists(Path.Combine(CSTRING_APP_USER_PATH, "default.rzc")))

        Dim sFile As String = Path.Combine(CSTRING_APP_USER_PATH, "Můj.rzc")
        Using New DialogAnswer(DialogResult.OK, sFile)
            ClickItem(pMain, "btnCenikSave")
        End Using
        Assert.True(File.Exists(sFile))
        Assert.Equal(CSTRING_APP_TITLE & " - [ Můj ]", pMain.Text)

        ' Deleting the saved list removes its file and switches the title back to the default
        ' list.
        Using New DialogAnswer(DialogResult.Yes)
            ClickItem(pMain, "btnCenikDelete")
        End Using
        Assert.False(File.Exists(sFile))
        Assert.Equal(CSTRING_APP_TITLE & " - [ výchozí ]", pMain.Text)
    End Sub

    <Fact>
    Public Sub ChosenStyleIsStoredOnExitAndTickedAtNextStart()
        Dim pMain As frmMain = MainWindow.Open()
        Dim pScheme As ButtonItem = GetMember(pMain, "btnScheme")
        ' Style menu items carry the style name in CommandParameter; clicking Office2010Black
        ' switches styleManager immediately.
        Dim pBlack As ButtonItem = pScheme.SubItems.OfType(Of ButtonItem).First(Function(b) "Office2010Black".Equals(b.CommandParameter))
        pBlack.RaiseClick()
        Assert.Equal(eStyle.Office2010Black, pMain.styleManager.ManagerStyle)
        ClickItem(pMain, "btnAppExit")
        Assert.True(pMain.IsDisposed OrElse Not pMain.Visible)
        ' CloseMain drops the default frmMain instance, so the next Open builds a new window that
        ' must read the stored style and tick only its menu item.
        CloseMain()

        pMain = MainWindow.Open()
        Assert.Equal(eStyle.Office2010Black, pMain.styleManager.ManagerStyle)
        pScheme = GetMember(pMain, "btnScheme")
        Assert.True(pScheme.SubItems.OfType(Of ButtonItem).First(Function(b) "Office2010Black".Equals(b.CommandParameter)).Checked)
        Assert.False(pScheme.SubItems.OfType(Of ButtonItem).First(Function(b) "Office2007Blue".Equals(b.CommandParameter)).Checked)
    End Sub

    <Fact>
    Public Sub ShortcutRunsItsRibbonButton()
        Dim pMain As frmMain = MainWindow.Open()
        Using pAnswer As New DialogAnswer(DialogResult.Cancel)
            ' Ctrl+O is handled (True) and opens the dialog for opening a billing file, which is
            ' cancelled. Ctrl+G has no binding and returns False.
            Assert.True(Invoke(pMain, "ProcessCmdKey", New Message(), Keys.Control Or Keys.O))
            Pump()
            Assert.Equal({"Otevřít soubor Revizní zprávy"}, pAnswer.Captions)
        End Using
        Assert.False(Invoke(pMain, "ProcessCmdKey", New Message(), Keys.Control Or Keys.G))
    End Sub

    <Fact>
    Public Sub GridKeysClearQuantityAndJumpBetweenGrids()
        Dim pMain As frmMain = MainWindow.Open()
        TypeIntoCell(pMain.data_1, 3, 0, "2")
        ' Delete on a grid sets the current row's quantity to 0 and recalculates the sum label.
        Invoke(pMain.data_1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal(0, pMain.data_1(3, 0).Value)
        Assert.Equal("0,00 Kč", pLabel(pMain, "lblCenaData"))
        ' End moves the selection to the quantity cell of the last row of the last grid, data_7_2
        ' at column 3, row 9.
        Invoke(pMain.data_1, "OnKeyDown", New KeyEventArgs(Keys.End))
        Assert.True(pMain.data_7_2(3, 9).Selected)
        ' Mřížka, která klávesu měla, ji už sama nezpracuje.
        Assert.Equal(3, pMain.data_1.CurrentCell.ColumnIndex)
        Assert.Empty(pMain.data_1.SelectedCells)
        ' Home from the last grid selects the quantity cell of the first row of data_1.
        Invoke(pMain.data_7_2, "OnKeyDown", New KeyEventArgs(Keys.Home))
        Assert.True(pMain.data_1(3, 0).Selected)
    End Sub

    <Fact>
    Public Sub GridAreaScrollsToTheLastGridAndHomeScrollsBack()
        Dim pMain As frmMain = MainWindow.Open()
        Dim pLayout As TableLayoutPanel = GetMember(pMain, "tabLayout")
        ' After the panel scrolls down to the last grid, Home must bring the first grid's label
        ' lblData_1 back into view.
        pLayout.ScrollControlIntoView(pMain.data_7_2)
        Pump()
        Assert.True(pLayout.ClientRectangle.Contains(pMain.data_7_2.Bounds))
        Invoke(pMain.data_7_2, "OnKeyDown", New KeyEventArgs(Keys.Home))
        Pump()
        Assert.True(pLayout.ClientRectangle.Contains(DirectCast(GetMember(pMain, "lblData_1"), Control).Bounds))
    End Sub

    <Fact>
    Public Sub OwnItemIsPricedIntoItsSlotOnceNameAndPriceAreGiven()
        Dim pMain As frmMain = MainWindow.Open()
        ' A quantity alone on row 1 of data_7_1 leaves Work(92) at Pocet 0. Once a name and a
        ' price are typed, the quantity is stored, and the total is 3 × 150 = 450.
        TypeIntoCell(pMain.data_7_1, 3, 1, "3")
        Assert.Equal(0, pMain.Revize.Cenik.Work(92).Pocet)
        TypeIntoCell(pMain.data_7_1, 1, 1, "výkop")
        TypeIntoCell(pMain.data_7_1, 4, 1, "150")
        Assert.Equal("výkop", pMain.Revize.Cenik.Work(92).Name)
        Assert.Equal(3, pMain.Revize.Cenik.Work(92).Pocet)
        Assert.Equal(450D, pMain.data_7_1(5, 1).Value)
        Assert.Equal("450,00 Kč", pLabel(pMain, "lblCenaData"))

        ' Delete on the name cell, with its message answered OK, clears the own item, so the row
        ' total and the sum fall back to zero.
        pMain.data_7_1.CurrentCell = pMain.data_7_1(1, 1)
        Using New DialogAnswer(DialogResult.OK)
            Invoke(pMain.data_7_1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        End Using
        Assert.Equal("", pMain.Revize.Cenik.Work(92).Name)
        Assert.Equal(0D, pMain.data_7_1(5, 1).Value)
        Assert.Equal("0,00 Kč", pLabel(pMain, "lblCenaData"))
    End Sub
End Class
