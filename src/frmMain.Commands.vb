' Handles the main window's ribbon commands and grid clicks: it opens and saves report files
' (.rzf) and list files (.rzc), fills the grids, recalculates them, and shows local or on-line
' pages in browser tabs with a shared zoom slider. Every load follows the same order:
' m_pEnableCalculateWorks is lowered, pLoadDataToRows fills the cells, the flag is raised, and
' pCalculateAllWorks then runs once. m_pIsZoomEnable is lowered the same way whenever the slider
' is moved in code. The list's state is kept in Cenik.Name, which holds either a file name or one
' of the marker constants for default, unsaved or taken from a report. The open, save and delete
' commands all branch on that value, together with m_pCenikFileName.
Imports CenikRevizi.SharedMain
Imports DevComponents.DotNetBar.Controls

Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

#Region "Pracovní úkony ..."
    ''' <summary>
    ''' Keeps focus off columns 0, 2 and 5 of the two extra-work grids: a selected cell in column 0
    ''' or 2 moves one column right, and one in column 5 moves to column 3. This only happens while
    ''' the grid has focus, so selection changed by code on an unfocused grid is left alone.
    ''' </summary>
    Private Sub pWorksCellStateChangedEx(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellStateChangedEventArgs) Handles data_7_2.CellStateChanged, data_7_1.CellStateChanged
        Dim pGrid As DataGridViewX = TryCast(sender, DataGridViewX)

        If IsNothing(pGrid) Then Exit Sub

        Dim pCell As DataGridViewCell = e.Cell

        If pGrid.Focused Then
            ' The new current cell fires this event again, but columns 1 and 3 match no rule, so
            ' it stops after one step; for example, selecting column 2 ends in column 3.
            If (pCell.ColumnIndex = 0) Or (pCell.ColumnIndex = 2) Then
                ' CellStateChanged also fires when a cell loses selection; this test reacts only
                ' when the cell has just become selected.
                If (pCell.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected Then
                    pGrid.Item(pCell.ColumnIndex + 1, pCell.RowIndex).Selected = True
                    pGrid.CurrentCell = pGrid.Item(pCell.ColumnIndex + 1, pCell.RowIndex)
                End If
            End If
            If pCell.ColumnIndex = 5 Then
                If (pCell.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected Then
                    pGrid.Item(3, pCell.RowIndex).Selected = True
                    pGrid.CurrentCell = pGrid.Item(3, pCell.RowIndex)
                End If
            End If
            ' Passes the grid's TabIndex so pClearOtherSelection can tell which grid now holds the
            ' selection.
            pClearOtherSelection(pGrid.TabIndex)
        End If

        pCell = Nothing
    End Sub

    ''' <summary>
    ''' For every other work grid, any click outside column 3 makes column 3 of the same row
    ''' current, so that column is the only one that takes focus.
    ''' </summary>
    Private Sub pWorksCellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles data_6_2.CellClick, data_6_1.CellClick, data_5.CellClick, data_4_10.CellClick, data_4_9.CellClick, data_4_8.CellClick, data_4_7.CellClick, data_4_6.CellClick, data_4_5.CellClick, data_4_4.CellClick, data_4_3.CellClick, data_4_2.CellClick, data_4_1.CellClick, data_3_5.CellClick, data_3_4.CellClick, data_3_3.CellClick, data_3_2.CellClick, data_3_1.CellClick, data_2.CellClick, data_1.CellClick
        Dim pGrid As DataGridViewX = TryCast(sender, DataGridViewX)
        If IsNothing(pGrid) Then Exit Sub

        If e.ColumnIndex <> 3 Then
            pGrid.CurrentCell = pGrid.Item(3, e.RowIndex)
        End If
    End Sub
    '---------------------------------
    Private Sub pWorksCellClickEx(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles data_7_2.CellClick, data_7_1.CellClick
        Dim pGrid As DataGridViewX = TryCast(sender, DataGridViewX)
        If IsNothing(pGrid) Then Exit Sub

        With e
            If ((.ColumnIndex = 0) Or (.ColumnIndex = 2)) Then
                pGrid.Item(.ColumnIndex + 1, .RowIndex).Selected = True
                pGrid.CurrentCell = pGrid.Item(.ColumnIndex + 1, .RowIndex)
            End If
            If .ColumnIndex = 5 Then
                pGrid.Item(3, .RowIndex).Selected = True
                pGrid.CurrentCell = pGrid.Item(3, .RowIndex)
            End If
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Opens a local file in its own browser tab, using the button's text as the tab's identity.
    ''' The command parameter is a file name relative to CSTRING_APP_DATA_PATH. A second press of
    ''' the same button reselects the tab it opened before.
    ''' </summary>
    Private Sub cmdBrowserToFile_Executed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBrowserToFile.Executed

        Dim pCmdSource As DevComponents.DotNetBar.ICommandSource = TryCast(sender, DevComponents.DotNetBar.ICommandSource)

        ' TypeOf is False for Nothing, so a button without a string parameter does nothing.
        If TypeOf pCmdSource.CommandParameter Is String Then
            Dim pRibbonButton As DevComponents.DotNetBar.ButtonItem = TryCast(sender, DevComponents.DotNetBar.ButtonItem)

            If Not IsNothing(pRibbonButton) Then
                Dim pPath As String = CSTRING_APP_DATA_PATH & "\" & pCmdSource.CommandParameter
                Dim pTab As DevComponents.DotNetBar.SuperTabItem
                Dim pBrowser As WebBrowser

                For Each pTab In tabClient.Tabs
                    If pTab.Name.Equals(pRibbonButton.Text) Then
                        tabClient.SelectedTab = pTab
                        m_pIsZoomEnable = False
                        ' Each page tab keeps its zoom offset in Tag, and the slider shows that
                        ' offset plus 100. For example, a Tag of 20 gives a slider value of 20 and
                        ' the text "120 %".
                        sliderZoom.Value = pTab.Tag
                        sliderZoom.Text = CStr(sliderZoom.Value + 100) & " %"
                        m_pIsZoomEnable = True
                        ' Returns as soon as a matching tab is found, so no second tab or browser
                        ' is created.
                        Exit Sub
                    End If
                Next

                pTab = tabClient.CreateTab(pRibbonButton.Text)
                pTab.Name = pRibbonButton.Text

                tabBottom.Tag = 0
                pBrowser = New WebBrowser
                ' The browser is the first control added to the tab, and pUpdateUI relies on that
                ' when it looks up Controls.Item(0) for tabs with index 3 or higher.
                pTab.AttachedControl.Controls.Add(pBrowser)

                pBrowser.Name = pRibbonButton.Text
                pBrowser.IsWebBrowserContextMenuEnabled = False
                pBrowser.WebBrowserShortcutsEnabled = False
                pBrowser.Dock = DockStyle.Fill
                tabClient.SelectedTab = pTab

                m_pIsZoomEnable = False
                ' A new tab starts at zoom offset 0, which shows as 100 %.
                sliderZoom.Value = 0
                sliderZoom.Text = "100 %"
                m_pIsZoomEnable = True

                ' A path the Uri constructor rejects is swallowed here, which leaves the new tab
                ' open and blank.
                Try
                    pBrowser.Navigate(New Uri(pPath))
                Catch
                End Try
            End If
        End If
    End Sub
    '------------------------------------------------------------------------------------------------
    Private Sub cmdBrowserToWeb_Executed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBrowserToWeb.Executed
        Dim pCmdSource As DevComponents.DotNetBar.ICommandSource = TryCast(sender, DevComponents.DotNetBar.ICommandSource)

        If TypeOf pCmdSource.CommandParameter Is String Then
            Dim pUrl As String = pCmdSource.CommandParameter
            Dim pRibbonButton As DevComponents.DotNetBar.ButtonItem = TryCast(sender, DevComponents.DotNetBar.ButtonItem)

            tabItemWebBrowser.Visible = True
            tabClient.SelectedTab = tabItemWebBrowser
            If String.IsNullOrEmpty(pRibbonButton.Tag) Then
                If Not (pUrl.StartsWith("http://") Or pUrl.StartsWith("https://")) Then
                    pUrl = "http://" & pUrl
                End If
                tabItemWebBrowser.Text = "On - line web ..."
            Else
                tabItemWebBrowser.Text = pRibbonButton.Tag
            End If

            ' The address box shows the parameter as written, without any scheme that was added
            ' above.
            cbBrowserAdress.Text = pRibbonButton.CommandParameter

            ' A malformed address leaves the tab showing its previous page.
            Try
                browserWeb.Navigate(New Uri(pUrl))
            Catch
            End Try
        End If
    End Sub
    '-------------------
    Private Sub webBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        ' Puts keyboard focus into the loaded page, first on the control and then on its document.
        browserWeb.Focus()
        browserWeb.Document.Focus()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------
    Private Sub cmdSetTheme_Executed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSetTheme.Executed
        Dim pCmdSource As DevComponents.DotNetBar.ICommandSource = TryCast(sender, DevComponents.DotNetBar.ICommandSource)

        If TypeOf pCmdSource.CommandParameter Is String Then
            Dim style As DevComponents.DotNetBar.eStyle

            style = System.Enum.Parse(GetType(DevComponents.DotNetBar.eStyle), pCmdSource.CommandParameter.ToString)
            styleManager.ManagerStyle = style
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------------
    Private Sub pUpdateUI(ByVal sender As Object, ByVal e As System.EventArgs) Handles ribbonTabRevize.Click, tabClient.SelectedTabChanged
        'nastaveni aktivnich polozek
        If tabClient.SelectedTab.Name.Equals(tabItemRevize.Name) Then
            ' On the report tab, zoom is fixed at 100 % and the slider is disabled.
            ' m_pIsZoomEnable stays lowered here and is raised again only when a browser tab with
            ' a browser is selected.
            ribbonTabRevize.Select()
            ribbonTabGroup.GroupTitle = ribbonTabRevize.Text

            m_pIsZoomEnable = False
            sliderZoom.Value = 0
            sliderZoom.Text = "100 %"
            sliderZoom.Enabled = False
            tabLayout.Focus()
        Else
            Dim pBrowser As WebBrowser

            ' Tab 1 holds browserView and tab 2 holds browserWeb. Any other tab is taken to be a
            ' file tab, whose browser is its first child control.
            Select Case tabClient.SelectedTabIndex
                Case 1
                    pBrowser = browserView
                Case 2
                    pBrowser = browserWeb
                Case Else
                    pBrowser = TryCast(tabClient.SelectedTab.AttachedControl.Controls.Item(0), WebBrowser)
            End Select

            If Not IsNothing(pBrowser) Then
                m_pIsZoomEnable = False
                sliderZoom.Value = tabClient.SelectedTab.Tag
                sliderZoom.Text = (sliderZoom.Value + 100).ToString & " %"
                m_pIsZoomEnable = True

            End If
            ' The slider is enabled on every non-report tab, even when no browser was found.
            sliderZoom.Enabled = True
            'Clear selection in dataGrid
            For Each pCtrl As Control In tabLayout.Controls
                Dim pGrid As DataGridViewX
                pGrid = TryCast(pCtrl, DataGridViewX)
                If Not IsNothing(pGrid) Then
                    pGrid.ClearSelection()
                End If
            Next
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub tabClient_TabItemClose(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.SuperTabStripTabItemCloseEventArgs) Handles tabClient.TabItemClose
        If e.Tab.Name = tabItemWebBrowser.Name Or e.Tab.Name = tabItemViewBrowser.Name Then
            e.Tab.Visible = False
            e.Tab.Tag = 0
            e.Cancel = True
            If e.Tab.Name = tabItemViewBrowser.Name Then
                browserView.DocumentText = ""
            End If
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub ribbonTabSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ribbonTabSettings.Click
        ribbonTabGroup.GroupTitle = ribbonTabSettings.Text
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub ribbonTabAddOn_Click(sender As Object, e As EventArgs) Handles ribbonTabAddOn_1.Click
        ribbonTabGroup.GroupTitle = "Vyhlášky"
    End Sub
    '-------------------------------------------------------------------------------------------------------
    Private Sub ribbonTabAddOn_2_Click(sender As Object, e As EventArgs) Handles ribbonTabAddOn_2.Click
        ribbonTabGroup.GroupTitle = "Nařízení"
    End Sub
    '-------------------------------------------------------------------------------------------------------
    Private Sub btnAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim frm As New frmDlgAbout

        frm.ShowDialog(Me)
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub btnEditCenik_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCenikEdit.Click
        Dim pFrm As frmDlgCenik

        Call pUpdateUI(sender, e)

        If m_pIsAppFull Then
            pFrm = New frmDlgCenik
            pFrm.ShowDialog(Me)

            'u udaje v cenniku si pamatuju jeslti nejake hodnoty zmenili
            If m_pRevize.Cenik.Works.IsChanged Or m_pRevize.Cenik.Voltas.IsChanged Then
                m_pEnableCalculateWorks = False
                pLoadDataToRows(True)
                m_pEnableCalculateWorks = True
                pCalculateAllWorks()
                Dim pDlgRes As DialogResult = DevComponents.DotNetBar.MessageBoxEx.Show(CSTRING_CENIK_SAVE_CHANGES_QUESTION & CSTRING_CENIK_SAVE_CHANGES_QUESTION_1, CSTRING_FILE_PROMT_TITLE_SAVED, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                If pDlgRes = Windows.Forms.DialogResult.Yes Then
                    ' Yes overwrites default.rzc in the data folder, so the edited values become
                    ' the new default.
                    m_pRevize.Cenik.WriteToFile(CSTRING_APP_DATA_PATH & "\default.rzc")
                    ' Only the list's own flag: the invoice flag keeps the report's unsaved edits.
                    m_pRevize.Cenik.IsChanged = False
                Else
                    ' No keeps the edits in memory only and marks the list as unsaved. That marker
                    ' makes pSaveCenikFile ask for a file name and makes pDeleteCenikFile simply
                    ' reload the default.
                    m_pRevize.Cenik.Name = CSTRING_FILE_NO_SAVED
                    ribbonMain.TitleText = CSTRING_APP_TITLE & " - [ " & m_pRevize.Cenik.Name & " ]"
                End If
            End If
        Else
            If MsgBoxErrAppDemo() = Windows.Forms.DialogResult.Yes Then
                Dim pFrmLic As frmDlgLicence

                pFrmLic = New frmDlgLicence
                pFrmLic.ShowDialog(Me)
            End If
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub pReLoadDefaultCenik(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCenikDefault.Click
        m_pRevize.Cenik.LoadFromDefaultFile()
        m_pEnableCalculateWorks = False
        pLoadDataToRows(False)
        m_pEnableCalculateWorks = True
        pCalculateAllWorks()

        m_pCenikFileName = ""
        m_pRevize.Cenik.Name = CSTRING_CENIK_NAME_DEFAULT
        ribbonMain.TitleText = CSTRING_APP_TITLE & " - [ " & m_pRevize.Cenik.Name & " ]"

        Call ribbonMain.Refresh()
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub pDeleteCenikFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCenikDelete.Click
        If m_pRevize.Cenik.Name.Equals(CSTRING_CENIK_NAME_DEFAULT) Then
            DevComponents.DotNetBar.MessageBoxEx.Show(CERROR_CENIK_DELETE_DEFAULT_1 & CERROR_CENIK_DELETE_DEFAULT_2, CERROR_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' An unsaved list has no file of its own, so it is just replaced by the default.
        If m_pRevize.Cenik.Name.Equals(CSTRING_FILE_NO_SAVED) Then
            Call pReLoadDefaultCenik(sender, e)
        Else
            ' A list stored with a report is not the file last opened, so nothing is deleted.
            If Not String.IsNullOrEmpty(m_pCenikFileName) And Not m_pRevize.Cenik.Name.Equals(CSTRING_CENIK_NAME_FROM_REVIZE) Then
                ' Any answer other than No, Cancel included, goes ahead. If the file has already
                ' gone, the delete is skipped but the default is still loaded.
                Select Case MsgBoxDeleteValue(CSTRING_FILE_PROMT_DELETE)
                    Case Is <> Windows.Forms.DialogResult.No
                        If System.IO.File.Exists(m_pCenikFileName) Then
                            System.IO.File.Delete(m_pCenikFileName)
                        End If
                        Call pReLoadDefaultCenik(sender, e)
                End Select
            End If
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub pSaveCenikFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCenikSave.Click
        Dim pDlgRes As DialogResult
        Dim pFileName As String

        If m_pRevize.Cenik.Name.Equals(CSTRING_FILE_NO_SAVED) Then
            pDlgRes = ShowSaveFileDialog(dlgSaveFile, Me, "Soubory Ceníků|*.rzc", "rzc", 1)

            If pDlgRes = Windows.Forms.DialogResult.OK Then
                pFileName = System.IO.Path.GetFileNameWithoutExtension(dlgSaveFile.FileName)

                ' These names are states of Cenik.Name, so a file saved under one of them would be
                ' read as that state. The comparison ignores letter case, as the open does for default.
                If pFileName.ToUpper.Equals("NEULOŽENÝ") Or pFileName.ToUpper.Equals("VÝCHOZÍ") Or pFileName.ToUpper.Equals("DEFAULT") Then
                    MsgBoxErrEntryValue(CERROR_FILE_NAME & CERROR_CENIK_FILE_NAME_1 & CERROR_CENIK_FILE_NAME_2)
                    Exit Sub
                Else
                    ' After a successful write, the chosen path and name replace the unsaved
                    ' marker, which stops this command from prompting again.
                    m_pRevize.Cenik.WriteToFile(dlgSaveFile.FileName)

                    m_pCenikFileName = dlgSaveFile.FileName
                    m_pRevize.Cenik.Name = pFileName
                    ribbonMain.TitleText = CSTRING_APP_TITLE & " - [ " & m_pRevize.Cenik.Name & " ]"
                    ribbonMain.Refresh()
                End If
            End If
        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub pOpenCenikFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCenikOpen.Click
        With dlgOpenFile
            .Title = "Otevřít soubor Ceníku"
            .Filter = "Soubory Ceníků|*.rzc"
            .FilterIndex = 1

            .InitialDirectory = CSTRING_APP_USER_PATH
            .Multiselect = False
            .CheckFileExists = True
            .CheckPathExists = True
            .AutoUpgradeEnabled = True
            .FileName = ""
        End With

        If dlgOpenFile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If m_pRevize.Cenik.LoadFromFile(dlgOpenFile.FileName) Then
                m_pCenikFileName = dlgOpenFile.FileName

                m_pRevize.Cenik.Name = System.IO.Path.GetFileNameWithoutExtension(m_pCenikFileName)
                ' A file named default in any letter case, such as "Default.rzc", is treated as
                ' the default list. Its path is dropped so that pDeleteCenikFile refuses to remove
                ' it.
                If m_pRevize.Cenik.Name.ToUpper.Equals("DEFAULT") Then
                    m_pRevize.Cenik.Name = CSTRING_CENIK_NAME_DEFAULT
                    m_pCenikFileName = ""
                End If

                'jeslti probiha uprava revize, prepocitam ceny jen podle ceniku
                If m_pRevize.IsChanged Or (Not m_pRevize.Name = CREVIZE_FILE_NEW_NAME_STRING) Then
                    m_pEnableCalculateWorks = False
                    pLoadDataToRows(False)
                    m_pEnableCalculateWorks = True
                    pCalculateAllWorks()
                    m_pRevize.IsChanged = True
                Else
                    'jestli nepracuju na rozpracovane verzi, pak nactu i hodnoty ceniku
                    'a to bez prepoctu, protoze plati hodnoty z ceniku
                    m_pRevize.IsChanged = False
                    m_pEnableCalculateWorks = False
                    ' A new, untouched report takes the list's own values as well, loaded with
                    ' True. No recalculation follows, because the values loaded here are the ones
                    ' to show.
                    pLoadDataToRows(True)
                    m_pEnableCalculateWorks = True
                End If

                Call pUpdateUI(sender, e)

                ribbonMain.TitleText = CSTRING_APP_TITLE & " - [ " & m_pRevize.Cenik.Name & " ]"

            End If
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------------
    Private Sub pEditFakturace(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditDodavatel.Click, btnEditOdberatel.Click, btnEditFakturu.Click
        Dim pBtn As DevComponents.DotNetBar.ButtonItem = TryCast(sender, DevComponents.DotNetBar.ButtonItem)

        If IsNothing(pBtn) Then Exit Sub

        Call pUpdateUI(sender, e)
        Dim pFrm As New frmDlgFakturace
        pFrm.tabClient.SelectedTabIndex = pBtn.Tag
        pFrm.ShowDialog(Me)
        pFrm.Dispose()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------
    Private Sub pOpenRevizeFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRevizeOpen.Click, btnAppRevizeOpen.Click
        With dlgOpenFile
            .Title = "Otevřít soubor Revizní zprávy"
            .Filter = "soubory revizních zpráv|*.rzf"
            .FilterIndex = 1

            .InitialDirectory = CSTRING_APP_DATA_PATH
            .Multiselect = False
            .CheckFileExists = True
            .CheckPathExists = True
            .AutoUpgradeEnabled = True
            .FileName = ""
        End With

        If dlgOpenFile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If m_pRevize.LoadFromFile(dlgOpenFile.FileName) Then
                m_pRevizeFileName = dlgOpenFile.FileName
                tabItemRevize.Text = CSTRING_REVIZE_TAB_NAME & m_pRevize.Name

                'nactu data do bunek
                m_pEnableCalculateWorks = False
                pLoadDataToRows(True)
                m_pEnableCalculateWorks = True

                pCalculateAllWorks()

                ' Cleared only after pCalculateAllWorks, so a freshly opened report counts as
                ' unchanged whatever the recalculation marks.
                m_pRevize.IsChanged = False
                ' The list now comes from the report, and this marker makes pDeleteCenikFile leave
                ' the last opened list file alone.
                m_pRevize.Cenik.Name = CSTRING_CENIK_NAME_FROM_REVIZE
                ribbonMain.TitleText = CSTRING_APP_TITLE & " - [ " & m_pRevize.Cenik.Name & " ]"
                pUpdateUI(sender, e)

            End If

        End If
    End Sub
    '--------------------------------------------------------------------------------------------------------
    Private Sub pSaveRevizeFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRevizeSave.Click, btnAppRevizeSave.Click
        Dim pDlgRes As DialogResult
        Dim pFileName As String

        If m_pIsAppFull Then
            If m_pRevize.Name.Equals(CREVIZE_FILE_NEW_NAME_STRING) Then
                pDlgRes = ShowSaveFileDialog(dlgSaveFile, Me, "soubory revizních zpráv|*.rzf", "rzf", 1)

                If pDlgRes = Windows.Forms.DialogResult.OK Then
                    pFileName = System.IO.Path.GetFileNameWithoutExtension(dlgSaveFile.FileName)

                    ' The new-file name is rejected in any letter case, because a report saved
                    ' under it would still count as new and prompt again on every save.
                    If pFileName.ToUpper.Equals(CREVIZE_FILE_NEW_NAME_STRING.ToUpper) Then
                        MsgBoxErrEntryValue(CERROR_FILE_NAME & CERROR_REVIZE_FILE_NAME_1)
                        Exit Sub
                    Else
                        ' The path, the tab caption and the changed flag are updated only after a
                        ' name has been accepted.
                        m_pRevizeFileName = dlgSaveFile.FileName
                        m_pRevize.WriteToFile(m_pRevizeFileName)

                        m_pRevize.Name = pFileName
                        tabItemRevize.Text = CSTRING_REVIZE_TAB_NAME & m_pRevize.Name
                        m_pRevize.IsChanged = False
                    End If

                End If
            Else

                m_pRevize.WriteToFile(m_pRevizeFileName)
                m_pRevize.IsChanged = False

            End If
        Else
            If MsgBoxErrAppDemo() = Windows.Forms.DialogResult.Yes Then
                pShowLicenceDialog(sender, e)
            End If
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------
    Private Sub pSaveRevizeFileAs(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRevizeSaveAs.Click, btnAppRevizeSaveAs.Click
        Dim pDlgRes As DialogResult
        Dim pFileName As String

        If m_pIsAppFull Then
            pDlgRes = ShowSaveFileDialog(dlgSaveFile, Me, "soubory revizních zpráv|*.rzf", "rzf", 1)

            If pDlgRes = Windows.Forms.DialogResult.OK Then

                pFileName = System.IO.Path.GetFileNameWithoutExtension(dlgSaveFile.FileName)
                ' A reserved name gets the save dialog again until another name is picked. Cancelling
                ' that dialog saves nothing.
                Do While pFileName.Equals(CREVIZE_FILE_NEW_NAME_STRING)
                    MsgBoxErrEntryValue(CERROR_FILE_NAME & vbCrLf & CERROR_REVIZE_FILE_NAME_1)
                    pDlgRes = ShowSaveFileDialog(dlgSaveFile, Me, "soubory revizních zpráv|*.rzf", "rzf", 1)
                    If pDlgRes <> Windows.Forms.DialogResult.OK Then Exit Sub
                    pFileName = System.IO.Path.GetFileNameWithoutExtension(dlgSaveFile.FileName)
                Loop

                m_pRevizeFileName = dlgSaveFile.FileName
                m_pRevize.WriteToFile(m_pRevizeFileName)

                m_pRevize.Name = pFileName
                tabItemRevize.Text = CSTRING_REVIZE_TAB_NAME & m_pRevize.Name
                m_pRevize.IsChanged = False
            End If

        Else
            If MsgBoxErrAppDemo() = Windows.Forms.DialogResult.Yes Then
                pShowLicenceDialog(sender, e)
            End If
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------
    Private Sub pWriteWorkToHTML(ByRef stream As IO.StringWriter, ByRef ctrl As DataGridViewX)
        Dim pName As String
        For row As Integer = 0 To ctrl.RowCount - 1
            pName = ctrl.Item(0, row).Value.ToString
            With m_pRevize.Cenik.Works.Item(pName)
                If .IsRelevant Then
                    ' The six cells are the id, name, unit text, count, unit price and total.
                    ' Price and total use the "C" format, so they follow the current culture's
                    ' currency.
                    stream.WriteLine("<tr style='height:13.84pt;'><td class='tdCenter'>" & .nID.ToString & "</td><td Class='tdLeft'>" & .Name & "</td><td class='tdLeft'>" & CWork.JednotkaToString(.Jednotka) & "</td><td class='tdRight'>" & .Pocet.ToString & "</td><td class='tdRight'>" & .Cena.ToString("C") & "</td><td class='tdRight'>" & .Celkem.ToString("C") & "</td></tr>")
                End If
            End With
        Next
    End Sub
    '-----------------------------------------------------------------------------------------
    Private Sub pWriteWorkToHTMLFromIndex(ByRef stream As IO.StringWriter, ByRef ctrl As DataGridViewX)
        Dim pStarIndex As Integer

        ' The grids are told apart by TabIndex, so two grids that share a TabIndex would be
        ' treated as the same grid.
        If ctrl.TabIndex = data_7_1.TabIndex Then
            pStarIndex = 90
        Else
            pStarIndex = 100
        End If

        For i As Integer = 1 To 10
            With m_pRevize.Cenik.Works.Item(pStarIndex + i)
                If .IsRelevant Then
                    stream.WriteLine("<tr style='height:13.84pt;'><td class='tdCenter'>" & .nID.ToString & "</td><td Class='tdLeft'>" & .Name & "</td><td class='tdLeft'>" & CWork.JednotkaToString(.Jednotka) & "</td><td class='tdRight'>" & .Pocet.ToString & "</td><td class='tdRight'>" & .Cena.ToString("C") & "</td><td class='tdRight'>" & .Celkem.ToString("C") & "</td></tr>")
                End If
            End With
        Next
    End Sub
    '----------------------------------------------------------------------------------------------
    Private Function pIsGridRelevat(ByRef ctrl As DataGridViewX) As Boolean
        For row As Integer = 0 To ctrl.RowCount - 1
            If ctrl.Item(5, row).Value > 0 Then
                pIsGridRelevat = True
                Exit Function
            End If
        Next
        pIsGridRelevat = False
    End Function

End Class
