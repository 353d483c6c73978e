' Keeps the work grids of the report tab in step with the report held in m_pRevize. The file
' buttons save or delete the current report and reset it to a new one, and pLoadDataToRows fills
' 22 work grids plus the surcharge grid data_8 from the price list, with item IDs 1 to 110. Cell
' edits, the Delete key and the discount box write quantities back into m_pRevize.Cenik, and
' pCalculateAllWorks then recomputes all totals. Keyboard moves treat the grids as one chain
' ordered by TabIndex. m_pEnableCalculateWorks must stay False while grids are refilled, so that
' the edit and discount handlers do not recalculate half-loaded data.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class frmMain
    Inherits RibbonForm

    ' -------------------- [data from file processing.]----------------------- ' 
    Private Sub pRevizeNewFileCreate(sender As Object, e As EventArgs) Handles btnAppRevizeNew.Click, btnAppRevizeDelete.Click, btnRevizeNew.Click, btnRevizeDelete.Click, btnRevizeClose.Click
        Dim sFile As String = m_pRevizeFileName
        Dim oSenderBtn As ButtonItem = TryCast(sender, ButtonItem)

        If oSenderBtn IsNot Nothing Then
            ' The report has never been saved. There is no file to delete, so the delete buttons
            ' only confirm that unsaved changes will be cleared.
            If m_pRevize.Name.Equals(CREVIZE_FILE_NEW_NAME_STRING) Then
                If m_pRevize.IsChanged Then
                    If oSenderBtn Is btnRevizeDelete Or oSenderBtn Is btnAppRevizeDelete Then
                        If SharedMain.MsgBoxDeleteValue(CREVIZE_FILE_PROMT_CLEAR) = DialogResult.No Then
                            Exit Sub
                        End If
                    Else
                        If SharedMain.MsgBoxSavedFile(CSTRING_FILE_PROMT_SAVED) = DialogResult.Yes Then
                            pSaveRevizeFile(sender, e)
                            ' The new name is read from m_pRevizeFileName as it stands after
                            ' pSaveRevizeFile returns. The reset of name and path below runs only
                            ' in the branch for saved reports.
                            m_pRevize.Name = IO.Path.GetFileNameWithoutExtension(m_pRevizeFileName)
                        End If
                    End If
                End If
            Else
                ' The report already has a file. A confirmed delete removes that file from disk,
                ' and the other buttons offer to write changes back to the same path.
                If oSenderBtn Is btnRevizeDelete Or oSenderBtn Is btnAppRevizeDelete Then
                    If SharedMain.MsgBoxDeleteValue(CSTRING_FILE_PROMT_DELETE) = DialogResult.No Then
                        Exit Sub
                    End If
                    ' The existence check means a file already removed from disk still lets the
                    ' reset go ahead without an exception.
                    If IO.File.Exists(m_pRevizeFileName) Then
                        IO.File.Delete(m_pRevizeFileName)
                    End If
                Else
                    If m_pRevize.IsChanged Then
                        If SharedMain.MsgBoxSavedFile(CSTRING_FILE_PROMT_SAVED) = DialogResult.Yes Then
                            m_pRevize.WriteToFile(m_pRevizeFileName)
                        End If
                    End If
                End If
                '.. reset file name 
                m_pRevize.Name = CREVIZE_FILE_NEW_NAME_STRING
                ' With the name set back to CREVIZE_FILE_NEW_NAME_STRING, the next call takes the
                ' branch for unsaved reports.
                m_pRevizeFileName = ""
            End If
            '.. clear  GUI  ?? 
            m_pEnableCalculateWorks = False
            ' Calculation has just been switched off, so refilling cells and setting udSleva
            ' cannot start recalculation through their event handlers. With no price list file,
            ' only the default name is applied to the entries already in memory.
            If String.IsNullOrEmpty(m_pCenikFileName) Then
                m_pRevize.Cenik.Name = CSTRING_CENIK_NAME_DEFAULT
            Else
                m_pRevize.Cenik.LoadFromFile(m_pCenikFileName)
                m_pRevize.Cenik.Name = IO.Path.GetFileNameWithoutExtension(m_pCenikFileName)
            End If
            '.. funds 
            m_pRevize.ResetAll()
            '.. page-1 works 
            pLoadDataToRows()

            ' The tab shows the report name and the ribbon title shows the price list name.
            tabItemRevize.Text = CSTRING_REVIZE_TAB_NAME + m_pRevize.Name
            ribbonMain.TitleText = SharedMain.CSTRING_APP_TITLE + " - [ " + m_pRevize.Cenik.Name + " ]"
            ' Calculation is switched back on before a single full recalculation, so the labels
            ' and data_8 match the freshly loaded rows.
            m_pEnableCalculateWorks = True
            pCalculateAllWorks()

            ' This is cleared after loading and recalculating, so the fresh report starts
            ' unchanged even though those steps wrote into it.
            m_pRevize.IsChanged = False
            pUpdateUI(sender, e)
            ribbonMain.Refresh()
            data_1.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Gives every work row a sequential item ID through pFillDataRow, so each grid row maps to one
    ''' fixed price list entry. Grids shown side by side are filled row by row together and then
    ''' skipped over. bWithCount is only passed on to pFillDataRow.
    ''' </summary>
    Private Sub pLoadDataToRows(Optional bWithCount As Boolean = True)
        Dim nCount As Integer = 0
        Dim nNextId As Integer = 0

        ' ** data grids for works numbers 1-110 ** 
        For nCount = 1 To 7
            ' data_1 gets IDs 1 to 7 and data_2 gets 8 and 9.
            nNextId += 1
            pFillDataRow(data_1, nCount - 1, nNextId, bWithCount)
        Next
        For nCount = 1 To 2
            nNextId += 1
            pFillDataRow(data_2, nCount - 1, nNextId, bWithCount)
        Next
        ' The five data_3 grids have three rows each and are numbered one grid after another. For
        ' example, the third row of data_3_4 gets 12 + 9 = 21, and data_3_1 through data_3_5 cover
        ' IDs 10 to 24.
        For nCount = 1 To 3
            nNextId += 1
            pFillDataRow(data_3_1, nCount - 1, nNextId, bWithCount)
            pFillDataRow(data_3_2, nCount - 1, nNextId + 3, bWithCount)
            pFillDataRow(data_3_3, nCount - 1, nNextId + 6, bWithCount)
            pFillDataRow(data_3_4, nCount - 1, nNextId + 9, bWithCount)
            pFillDataRow(data_3_5, nCount - 1, nNextId + 12, bWithCount)
        Next
        ' nNextId is 12 after the loop, so adding 12 moves it past the IDs handed to data_3_2 to
        ' data_3_5, up to 24.
        nNextId += 12
        For nCount = 1 To 6
            nNextId += 1
            ' data_4_1 gets 25 to 30, data_4_2 gets 31 to 34, data_4_3 gets 35 to 37 and data_4_4
            ' gets 38 and 39.
            pFillDataRow(data_4_1, nCount - 1, nNextId, bWithCount)
        Next
        For nCount = 1 To 4
            nNextId += 1
            pFillDataRow(data_4_2, nCount - 1, nNextId, bWithCount)
        Next
        For nCount = 1 To 3
            nNextId += 1
            pFillDataRow(data_4_3, nCount - 1, nNextId, bWithCount)
        Next
        For nCount = 1 To 2
            nNextId += 1
            pFillDataRow(data_4_4, nCount - 1, nNextId, bWithCount)
        Next
        For nCount = 1 To 3
            nNextId += 1
            ' data_4_5 gets 40 to 42 and data_4_6 gets 43 to 45. Adding 3 afterwards moves nNextId
            ' from 42 to 45.
            pFillDataRow(data_4_5, nCount - 1, nNextId, bWithCount)
            pFillDataRow(data_4_6, nCount - 1, nNextId + 3, bWithCount)
        Next
        nNextId += 3
        For nCount = 1 To 4
            nNextId += 1
            ' These four grids of four rows share IDs 46 to 61, for example data_4_9 gets 54 to
            ' 57. Adding 12 afterwards moves nNextId from 49 to 61.
            pFillDataRow(data_4_7, nCount - 1, nNextId, bWithCount)
            pFillDataRow(data_4_8, nCount - 1, nNextId + 4, bWithCount)
            pFillDataRow(data_4_9, nCount - 1, nNextId + 8, bWithCount)
            pFillDataRow(data_4_10, nCount - 1, nNextId + 12, bWithCount)
        Next
        nNextId += 12
        For nCount = 1 To 3
            nNextId += 1
            ' data_5 gets 62 to 64, data_6_1 gets 65 to 80 and data_6_2 gets 81 to 90.
            pFillDataRow(data_5, nCount - 1, nNextId, bWithCount)
        Next
        For nCount = 1 To 16
            nNextId += 1
            pFillDataRow(data_6_1, nCount - 1, nNextId, bWithCount)
        Next
        For nCount = 1 To 10
            nNextId += 1
            pFillDataRow(data_6_2, nCount - 1, nNextId, bWithCount)
        Next
        For nCount = 1 To 10
            nNextId += 1
            ' data_7_1 holds IDs 91 to 100 and data_7_2 holds 101 to 110. pCalculateWorkEx depends
            ' on these two fixed ranges.
            pFillDataRow(data_7_1, nCount - 1, nNextId, bWithCount)
            pFillDataRow(data_7_2, nCount - 1, nNextId + 10, bWithCount)
        Next

        Dim oRow As DataGridViewRow

        ' data_8 lists the three surcharge tiers from the 1-based Voltas collection: ID, name and
        ' percentage in column 2. The amount in column 3 starts at zero until pCalculateAllWorks
        ' fills it.
        For nCount = 1 To 3

            oRow = data_8.Rows(nCount - 1)
            oRow.Cells(0).Value = m_pRevize.Cenik.Voltas(nCount).nID.ToString
            oRow.Cells(1).Value = m_pRevize.Cenik.Voltas(nCount).Name
            oRow.Cells(2).Value = m_pRevize.Cenik.Voltas(nCount).Value
            oRow.Cells(3).Value = 0.0
        Next
        ' Together these clear the selection in every grid, so the selected tier row in data_8 is
        ' the only selection left.
        pClearOtherSelection(data_1.TabIndex)
        data_1.ClearSelection()
        data_8.Rows(0).Selected = True
        ' This assignment fires udSleva_ValueChanged. Callers that must not recalculate yet keep
        ' m_pEnableCalculateWorks False.
        udSleva.Value = m_pRevize.Faktura.Sleva
    End Sub

    ''' <summary>
    ''' Recomputes the invoice from zero on each call. It sums every work total, adds the percentage
    ''' surcharge of one data_8 tier, subtracts the invoice discount and rounds up. For example, a
    ''' sum of 300 with a tier rate of 3 gives 309; a discount of 2.5 takes off 7.725, leaving
    ''' 301.275, which is shown unrounded and then invoiced as 302.
    ''' </summary>
    Private Sub pCalculateAllWorks()
        Dim nCount As Integer = 0
        Dim nTotalSlevaVoltas As Double = 0.0
        Dim nCenaTotalSlevaPercent As Double = 0.0
        Dim nMaxCount As Integer = 0

        m_pRevize.Suma = 0.0
        ' The price list indexer is 1-based, so entries 1 through Works.Count are summed. This
        ' includes the custom rows 91 to 110.
        nMaxCount = m_pRevize.Cenik.Works.Count
        For nCount = 1 To nMaxCount
            m_pRevize.Suma += m_pRevize.Cenik(nCount).Celkem
        Next
        lblCenaData.Text = m_pRevize.Suma.ToString("C")

        With data_8
            ' The rate in column 2 is a percentage, hence the factor 0.01. Exactly one tier row
            ' gets a non-zero amount and is selected. Sums up to 500 use row 0, and sums above
            ' 2000 always end in row 2.
            If m_pRevize.Suma <= 500.0 Then
                nTotalSlevaVoltas = (m_pRevize.Suma * (.Rows(0).Cells(2).Value * 0.01))
                .Rows(0).Cells(3).Value = nTotalSlevaVoltas
                .Rows(1).Cells(3).Value = 0.0
                .Rows(2).Cells(3).Value = 0.0
                .Rows(0).Selected = True
            ElseIf 500 > m_pRevize.Cenik.Voltas(1).Value And m_pRevize.Suma <= 2000.0 Then
                nTotalSlevaVoltas = (m_pRevize.Suma * (.Rows(1).Cells(2).Value * 0.01))
                .Rows(0).Cells(3).Value = 0.0
                .Rows(1).Cells(3).Value = nTotalSlevaVoltas
                .Rows(2).Cells(3).Value = 0.0
                .Rows(1).Selected = True
            Else
                nTotalSlevaVoltas = (m_pRevize.Suma * (.Rows(2).Cells(2).Value * 0.01))
                .Rows(0).Cells(3).Value = 0.0
                .Rows(1).Cells(3).Value = 0.0
                .Rows(2).Cells(3).Value = nTotalSlevaVoltas
                .Rows(2).Selected = True
            End If
        End With
        ' Suma now holds the work sum plus the surcharge. The invoice discount below is a
        ' percentage of this amount, not of the bare work sum.
        m_pRevize.Suma += nTotalSlevaVoltas
        If m_pRevize.Faktura.Sleva > 0 Then
            nCenaTotalSlevaPercent = (m_pRevize.Suma * (m_pRevize.Faktura.Sleva * 0.01))
        End If
        ' The discount is displayed as a negative amount. With Sleva at zero it shows zero.
        lblSlevaCena.Text = (nCenaTotalSlevaPercent * -1).ToString("C")
        m_pRevize.Suma -= nCenaTotalSlevaPercent   ' standart sleva 
        lblCenaCelkemData.Text = m_pRevize.Suma.ToString("C")
        ' Only the amount given to the invoice is rounded up to a whole unit. lblCenaCelkemData
        ' above shows the value before rounding.
        m_pRevize.Suma = Math.Ceiling(m_pRevize.Suma)
        m_pRevize.Faktura.Cena = m_pRevize.Suma
        lblCenaFakturaData.Text = m_pRevize.Suma.ToString("C")
    End Sub

    ''' <summary>
    ''' Handles a row of the grids with fixed prices. The item ID in column 0 selects the price list
    ''' entry, the quantity in column 3 is stored as its count, and the entry's computed total is
    ''' written back to column 5. Leaving the last row moves on to the next grid.
    ''' </summary>
    Private Sub pCalculateWork(ByRef ctrl As DataGridViewX)
        With ctrl
            Dim nRow As Integer = .CurrentCell.RowIndex
            Dim sId As String = .Rows(nRow).Cells(0).Value.ToString

            ' CInt rounds a fractional quantity to a whole count and throws on text that is not
            ' numeric.
            m_pRevize.Cenik(sId).Pocet = CInt(.Rows(nRow).Cells(3).Value)
            .Rows(nRow).Cells(5).Value = m_pRevize.Cenik(sId).Celkem
            pCalculateAllWorks()
            If nRow = .RowCount - 1 Then
                pGoToNextDataGrid(ctrl)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Handles a row of data_7_1 or data_7_2, where the user types ID, name, count and unit price.
    ''' The row index selects the entry in the fixed slot range: row 4 of data_7_2 writes entry 105,
    ''' and any grid other than data_7_1 uses the 101 range.
    ''' </summary>
    Private Sub pCalculateWorkEx(ByRef ctrl As DataGridViewX)
        With ctrl
            Dim nRow As Integer = .CurrentCell.RowIndex
            Dim nId As Integer

            If ctrl.TabIndex = data_7_1.TabIndex Then
                nId = 91 + nRow
            Else
                nId = 101 + nRow
            End If
            ' The typed values overwrite the slot's ID, name, count and price. The slot itself
            ' stays chosen by position, not by the ID typed in column 0.
            m_pRevize.Cenik(nId).nID = CInt(.Rows(nRow).Cells(0).Value)
            m_pRevize.Cenik(nId).Name = CStr(.Rows(nRow).Cells(1).Value)
            m_pRevize.Cenik(nId).Pocet = CInt(.Rows(nRow).Cells(3).Value)
            m_pRevize.Cenik(nId).Cena = CDbl(.Rows(nRow).Cells(4).Value)
            .Rows(nRow).Cells(5).Value = m_pRevize.Cenik(nId).Celkem
            pCalculateAllWorks()
            If nRow = .RowCount - 1 Then
                pGoToNextDataGrid(ctrl)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Keeps at most one grid in the layout showing a selection, by clearing every grid whose
    ''' TabIndex differs from the given one.
    ''' </summary>
    Private Sub pClearOtherSelection(nTabIndex As Integer)
        For Each oCtrl As Control In tabLayout.Controls
            Dim oGrid As DataGridViewX = TryCast(oCtrl, DataGridViewX)

            If oGrid IsNot Nothing AndAlso oGrid.TabIndex <> nTabIndex Then
                oGrid.ClearSelection()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Moves focus to the grid whose TabIndex is one higher. Grid order therefore depends on
    ''' consecutive TabIndex values inside tabLayout. The first row's count column is selected,
    ''' except in data_7_2, where the current column is kept because those grids edit several
    ''' columns.
    ''' </summary>
    Private Sub pGoToNextDataGrid(ByRef oSender As DataGridViewX)
        Dim nTabIndex As Integer = oSender.TabIndex
        Dim nColumn As Integer = oSender.CurrentCell.ColumnIndex

        oSender.ClearSelection()
        ' From the last grid the move wraps around to data_1, and its label is scrolled into view
        ' so the top of the page is visible.
        If nTabIndex = data_7_2.TabIndex Then
            data_1.Focus()
            data_1.Item(3, 0).Selected = True
            tabLayout.ScrollControlIntoView(lblData_1)
            Exit Sub
        End If

        For Each oCtrl As Control In tabLayout.Controls
            Dim oGrid As DataGridViewX = TryCast(oCtrl, DataGridViewX)

            If oGrid IsNot Nothing AndAlso nTabIndex + 1 = oGrid.TabIndex Then
                oGrid.Focus()
                If oGrid.TabIndex = data_7_2.TabIndex Then
                    oGrid.Item(nColumn, 0).Selected = True
                Else
                    oGrid.Item(3, 0).Selected = True
                End If
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mirror of pGoToNextDataGrid. It selects the last row of the grid one TabIndex lower, keeps
    ''' the column only when landing in data_7_1, and wraps from data_1 to data_7_2.
    ''' </summary>
    Private Sub pGoToBackDataGrid(ByRef oSender As DataGridViewX)
        Dim nTabIndex As Integer = oSender.TabIndex
        Dim nColumn As Integer = oSender.CurrentCell.ColumnIndex

        oSender.ClearSelection()
        If nTabIndex = data_1.TabIndex Then
            data_7_2.Focus()
            data_7_2.Item(3, data_7_2.RowCount - 1).Selected = True
            Exit Sub
        End If

        For Each oCtrl As Control In tabLayout.Controls
            Dim oGrid As DataGridViewX = TryCast(oCtrl, DataGridViewX)

            If oGrid IsNot Nothing AndAlso nTabIndex - 1 = oGrid.TabIndex Then
                oGrid.Focus()
                If oGrid.TabIndex = data_7_1.TabIndex Then
                    oGrid.Item(nColumn, oGrid.RowCount - 1).Selected = True
                Else
                    oGrid.Item(3, oGrid.RowCount - 1).Selected = True
                End If
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Key handling shared by all work grids. Setting e.Handled stops the grid's own handling of
    ''' the key, while cases that leave it alone let the grid move or edit as usual.
    ''' </summary>
    Private Sub pHandledKeys(ByRef oSender As DataGridViewX, e As KeyEventArgs)
        Dim nTabIndex As Integer = oSender.TabIndex
        Dim nColumn As Integer = oSender.CurrentCell.ColumnIndex
        Dim nRow As Integer = oSender.CurrentCell.RowIndex

        Select Case e.KeyCode
            ' Home and End jump to the first row of data_1 and the last row of data_7_2, from any
            ' grid.
            Case Keys.Home
                If nTabIndex <> data_1.TabIndex Then
                    pClearOtherSelection(data_1.TabIndex)
                    data_1.Focus()
                    data_1.Item(3, 0).Selected = True
                    tabLayout.ScrollControlIntoView(lblData_1)
                End If
                e.Handled = True

            Case Keys.End
                With data_7_2
                    If nTabIndex <> .TabIndex Then
                        pClearOtherSelection(.TabIndex)
                        .Focus()
                        .Item(3, .RowCount - 1).Selected = True
                    End If
                End With
                e.Handled = True

            Case Keys.PageDown
                If nRow = oSender.RowCount - 1 Then
                    pGoToNextDataGrid(oSender)
                    e.Handled = True
                End If

            Case Keys.PageUp
                If nRow = 0 Then
                    pGoToBackDataGrid(oSender)
                    e.Handled = True
                End If

            ' Enter and Down are not marked handled, so the grid still processes the key after
            ' focus has moved to the next grid.
            Case Keys.Enter, Keys.Down
                If nRow = oSender.RowCount - 1 Then
                    pGoToNextDataGrid(oSender)
                End If

            Case Keys.Up
                If nRow = 0 Then
                    pGoToBackDataGrid(oSender)
                End If

            ' In data_7 grids the cursor stays within columns 1 to 4 and skips column 2 in both
            ' directions. In all other grids Left and Right are swallowed, so the count column
            ' stays the only column in use.
            Case Keys.Left, Keys.Right
                If nTabIndex = data_7_1.TabIndex Or nTabIndex = data_7_2.TabIndex Then
                    If (nColumn = 1 And e.KeyCode = Keys.Left) Or (nColumn = 4 And e.KeyCode = Keys.Right) Then
                        e.Handled = True
                    End If
                    If nColumn = 1 And e.KeyCode = Keys.Right Then
                        oSender.Item(3, nRow).Selected = True
                        e.Handled = True
                    End If
                    If nColumn = 3 And e.KeyCode = Keys.Left Then
                        oSender.Item(1, nRow).Selected = True
                        e.Handled = True
                    End If
                Else
                    e.Handled = True
                End If

            ' In the data_7 grids Delete clears the whole row (name, quantity, unit price) and prices
            ' it into its fixed slot; in the other grids it zeroes only the quantity. Either way the
            ' totals are recalculated, and the report counts as changed, as after typing.
            Case Keys.Delete
                m_pRevize.IsChanged = True
                If nTabIndex = data_7_1.TabIndex Or nTabIndex = data_7_2.TabIndex Then
                    Select Case nColumn
                        Case 1, 3, 4
                            oSender.Item(1, nRow).Value = ""
                            oSender.Item(3, nRow).Value = 0
                            oSender.Item(4, nRow).Value = 0
                            pCalculateWorkEx(oSender)
                            Exit Sub
                        Case Else
                            e.Handled = True
                            Exit Sub
                    End Select
                ElseIf nColumn = 3 Then
                    ' Columns other than 3 are left as they are, but the row is recalculated from
                    ' its current values either way.
                    oSender.Item(3, nRow).Value = 0
                End If
                pCalculateWork(oSender)
        End Select
    End Sub

    ' Mono's TableLayoutPanel does not size its scroll area from its cells: it gets the height of its rows.
    Private Sub tabLayout_Layout(sender As Object, e As LayoutEventArgs) Handles tabLayout.Layout
        tabLayout.AutoScrollMinSize = New Size(0, tabLayout.PreferredSize.Height)
    End Sub

    ''' <summary>
    ''' Stores the discount percentage on the invoice and recalculates. Calls made while
    ''' m_pEnableCalculateWorks is False, such as the value set in pLoadDataToRows, leave the stored
    ''' discount and the totals untouched.
    ''' </summary>
    Private Sub udSleva_ValueChanged(sender As Object, e As EventArgs) Handles udSleva.ValueChanged
        If m_pEnableCalculateWorks Then
            m_pRevize.Faktura.Sleva = udSleva.Value
            pCalculateAllWorks()
        End If
    End Sub

    ''' <summary>
    ''' End of an edit in one of the 20 grids with fixed prices. The report is marked changed and
    ''' the edited row is priced only while calculation is enabled.
    ''' </summary>
    Private Sub pWorksEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles data_1.CellEndEdit, data_2.CellEndEdit, data_3_1.CellEndEdit, data_3_2.CellEndEdit, data_3_3.CellEndEdit, data_3_4.CellEndEdit, data_3_5.CellEndEdit, data_4_1.CellEndEdit, data_4_2.CellEndEdit, data_4_3.CellEndEdit, data_4_4.CellEndEdit, data_4_5.CellEndEdit, data_4_6.CellEndEdit, data_4_7.CellEndEdit, data_4_8.CellEndEdit, data_4_9.CellEndEdit, data_4_10.CellEndEdit, data_5.CellEndEdit, data_6_1.CellEndEdit, data_6_2.CellEndEdit
        Dim oSenderGrid As DataGridViewX = TryCast(sender, DataGridViewX)

        If oSenderGrid IsNot Nothing Then

            If m_pEnableCalculateWorks Then
                m_pRevize.IsChanged = True
                pCalculateWork(oSenderGrid)
            End If
        End If
    End Sub

    ''' <summary>
    ''' End of an edit in data_7_1 or data_7_2. A row is stored only when it has both a name (column
    ''' 1) and a non-zero unit price (column 4). Until then nothing is written and the report is not
    ''' marked changed.
    ''' </summary>
    Private Sub pWorksEndEditEx(sender As Object, e As DataGridViewCellEventArgs) Handles data_7_1.CellEndEdit, data_7_2.CellEndEdit
        Dim oSenderGrid As DataGridViewX = TryCast(sender, DataGridViewX)

        If oSenderGrid IsNot Nothing Then

            With oSenderGrid
                If String.IsNullOrEmpty(.Item(1, e.RowIndex).Value) Or .Item(4, e.RowIndex).Value = 0.0 Then Exit Sub   ' 1-cenik nazev 4.-cena jedn.
            End With

            If m_pEnableCalculateWorks Then
                m_pRevize.IsChanged = True
                pCalculateWorkEx(oSenderGrid)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Routes key presses from all 22 work grids through pHandledKeys.
    ''' </summary>
    Private Sub pWorksKeyDown(sender As Object, e As KeyEventArgs) Handles data_1.KeyDown, data_2.KeyDown, data_3_1.KeyDown, data_3_2.KeyDown, data_3_3.KeyDown, data_3_4.KeyDown, data_3_5.KeyDown, data_4_1.KeyDown, data_4_2.KeyDown, data_4_3.KeyDown, data_4_4.KeyDown, data_4_5.KeyDown, data_4_6.KeyDown, data_4_7.KeyDown, data_4_8.KeyDown, data_4_9.KeyDown, data_4_10.KeyDown, data_5.KeyDown, data_6_1.KeyDown, data_6_2.KeyDown, data_7_1.KeyDown, data_7_2.KeyDown
        Dim oSenderGrid As DataGridViewX = TryCast(sender, DataGridViewX)

        If oSenderGrid IsNot Nothing Then
            pHandledKeys(oSenderGrid, e)
        End If
    End Sub

    ''' <summary>
    ''' In the grids with fixed prices, shows a hand cursor over the name and count columns and the
    ''' No cursor elsewhere. Cursor.Position is in screen coordinates, so each column's displayed
    ''' rectangle is converted to screen coordinates before testing.
    ''' </summary>
    Private Sub pWorksMouseCursorSeting(sender As Object, e As MouseEventArgs) Handles data_1.MouseMove, data_2.MouseMove, data_3_1.MouseMove, data_3_2.MouseMove, data_3_3.MouseMove, data_3_4.MouseMove, data_3_5.MouseMove, data_4_1.MouseMove, data_4_2.MouseMove, data_4_3.MouseMove, data_4_4.MouseMove, data_4_5.MouseMove, data_4_6.MouseMove, data_4_7.MouseMove, data_4_8.MouseMove, data_4_9.MouseMove, data_4_10.MouseMove, data_5.MouseMove, data_6_1.MouseMove, data_6_2.MouseMove
        Dim oSenderGrid As DataGridViewX = TryCast(sender, DataGridViewX)
        If oSenderGrid IsNot Nothing Then
            Dim nTestCursor As Point = Cursor.Position
            Dim nNumberRect As Rectangle = oSenderGrid.RectangleToScreen(oSenderGrid.GetColumnDisplayRectangle(3, True))
            If oSenderGrid.RectangleToScreen(oSenderGrid.GetColumnDisplayRectangle(1, True)).Contains(nTestCursor) Or nNumberRect.Contains(nTestCursor) Then
                oSenderGrid.Cursor = Cursors.Hand
            Else
                oSenderGrid.Cursor = Cursors.No
            End If
        End If
    End Sub

    ''' <summary>
    ''' The opposite rule for the data_7 grids: the No cursor over the ID, column 2 and total
    ''' columns, and a hand everywhere else, including the editable name, count and price columns.
    ''' </summary>
    Private Sub pWorksMouseCursorSetingEx(sender As Object, e As MouseEventArgs) Handles data_7_1.MouseMove, data_7_2.MouseMove
        Dim oSenderGrid As DataGridViewX = TryCast(sender, DataGridViewX)
        If oSenderGrid IsNot Nothing Then
            Dim nTestCursor As Point = Cursor.Position
            Dim nCatalogNumberRect As Rectangle = oSenderGrid.RectangleToScreen(oSenderGrid.GetColumnDisplayRectangle(0, True))
            Dim nPriceTxtRect As Rectangle = oSenderGrid.RectangleToScreen(oSenderGrid.GetColumnDisplayRectangle(2, True))
            Dim nTotalPriceRect As Rectangle = oSenderGrid.RectangleToScreen(oSenderGrid.GetColumnDisplayRectangle(5, True))
            If nCatalogNumberRect.Contains(nTestCursor) Or nPriceTxtRect.Contains(nTestCursor) Or nTotalPriceRect.Contains(nTestCursor) Then
                oSenderGrid.Cursor = Cursors.No
            Else
                oSenderGrid.Cursor = Cursors.Hand
            End If
        End If
    End Sub

    ''' <summary>
    ''' In a focused grid with fixed prices, any newly selected cell outside column 3 is replaced by
    ''' the count cell of the same row, which also becomes the current cell. Selecting that cell
    ''' raises this event again, but the column 3 test ends the repeat. Other grids then lose their
    ''' selection.
    ''' </summary>
    Private Sub pWorksCellStateChanged(sender As Object, e As DataGridViewCellStateChangedEventArgs) Handles data_1.CellStateChanged, data_2.CellStateChanged, data_3_1.CellStateChanged, data_3_2.CellStateChanged, data_3_3.CellStateChanged, data_3_4.CellStateChanged, data_3_5.CellStateChanged, data_4_1.CellStateChanged, data_4_2.CellStateChanged, data_4_3.CellStateChanged, data_4_4.CellStateChanged, data_4_5.CellStateChanged, data_4_6.CellStateChanged, data_4_7.CellStateChanged, data_4_8.CellStateChanged, data_4_9.CellStateChanged, data_4_10.CellStateChanged, data_5.CellStateChanged, data_6_1.CellStateChanged, data_6_2.CellStateChanged
        Dim oSenderGrid As DataGridViewX = TryCast(sender, DataGridViewX)

        If oSenderGrid IsNot Nothing Then
            Dim oCell As DataGridViewCell = e.Cell

            If oSenderGrid.Focused Then
                If Not oCell.ColumnIndex = 3 And (oCell.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected Then
                    oSenderGrid.Item(3, oCell.RowIndex).Selected = True
                    oSenderGrid.CurrentCell = oSenderGrid.Item(3, oCell.RowIndex)
                End If
                pClearOtherSelection(oSenderGrid.TabIndex)
            End If

            oCell = Nothing
        End If

    End Sub
End Class
