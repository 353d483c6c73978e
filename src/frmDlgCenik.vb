''' <summary>
''' Shows three sales values and ninety price-list work items from frmMain.Revize.Cenik in two
''' grids, lets the user edit the value in column 2, and writes the edits back on button clicks. The
''' constructor clears both grids and then fills them; the fill helpers read items by 1-based index
''' and write them into 0-based grid rows. The grid event handlers keep the current cell on column 2
''' and show a No cursor over columns 0 and 1. Each save button copies grid column 2 back into
''' Voltas or Works, sets IsChanged and calls MsgBoxChangeValues. The recalculate button scales
''' every work price by a percentage and mirrors the new prices into the grid.
''' </summary>
Public Class frmDlgCenik

#Region "Constructors"
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        ' Clearing first makes sure the rows added during loading start at index 0, which the fill
        ' and save code assume.
        pClearAll()
        pLoadDataFromCenik()
    End Sub
#End Region

#Region "Private methods"
    Private Sub pClearAll()
        With Me.dataVoltas
            .Rows.Clear()
            .ColumnHeadersVisible = False
        End With
        With Me.dataCenik
            .ColumnHeadersVisible = False
        End With
        Me.udReCalculate.Value = 0
        With Me.dataCenik
            .Rows.Clear()
        End With
    End Sub
    ''' <summary>
    ''' Writes the ID, name and price of work item nIndex into row nRow. A target that is not a
    ''' DataGridViewX is left untouched.
    ''' </summary>
    Private Sub pFillDataRows(ByRef oTarget As Object, ByVal nRow As Integer, ByVal nIndex As Integer)

        'Asking for generic datagridview type
        If TypeOf oTarget Is DevComponents.DotNetBar.Controls.DataGridViewX Then
            'Casting to Generic datagridview type
            With DirectCast(oTarget, DevComponents.DotNetBar.Controls.DataGridViewX)
                Dim oWork As CWork = frmMain.Revize.Cenik.Work(nIndex)
                .Rows(nRow).Cells(0).Value = oWork.nID.ToString
                .Rows(nRow).Cells(1).Value = oWork.Name
                .Rows(nRow).Cells(2).Value = oWork.Cena


                oWork = Nothing
            End With
        End If
    End Sub

    Private Sub pFillSalesRows(ByRef oTarget As Object, ByVal nRow As Integer, ByVal nIndex As Integer)

        'Asking for generic datagridview type
        If TypeOf oTarget Is DevComponents.DotNetBar.Controls.DataGridViewX Then
            'Casting to Generic datagridview type
            With DirectCast(oTarget, DevComponents.DotNetBar.Controls.DataGridViewX)
                Dim oSales As CVolta = frmMain.Revize.Cenik.Volta(nIndex)
                .Rows(nRow).Cells(0).Value = oSales.nID.ToString
                .Rows(nRow).Cells(1).Value = oSales.Name
                .Rows(nRow).Cells(2).Value = oSales.Value


                oSales = Nothing
            End With
        End If
    End Sub

    Private Sub pLoadDataFromCenik()
        ' adding data to the datarows of the controll
        With frmMain.Revize
            ' When no price list is loaded, both grids stay empty.
            If Not (.Cenik Is Nothing) Then
                With .Cenik
                    Dim nItemIndex As Integer = 0
                    Dim nRowIndex As Integer = 0

                    'fill sales local vars  -  sales
                    For nItemIndex = 1 To 3
                        nRowIndex = Me.dataVoltas.Rows.Add()
                        pFillSalesRows(Me.dataVoltas, nRowIndex, nItemIndex)
                    Next
                    ' Starts the selection on column 2 so that focus begins on the editable value.
                    Me.dataVoltas.CurrentCell = Me.dataVoltas(2, 0)
                    nRowIndex = 0

                    'fill data local vars  -  price list
                    For nItemIndex = 1 To 90
                        nRowIndex = Me.dataCenik.Rows.Add()
                        pFillDataRows(Me.dataCenik, nRowIndex, nItemIndex)
                    Next
                    Me.dataCenik.CurrentCell = Me.dataCenik(2, 0)

                End With
            End If
        End With
    End Sub

#End Region

#Region "Event handlers"
    Private Sub pMouseMoveCursorSeting(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dataCenik.MouseMove, dataVoltas.MouseMove

        Dim dataView As DevComponents.DotNetBar.Controls.DataGridViewX =
            TryCast(sender, DevComponents.DotNetBar.Controls.DataGridViewX)

        If Not (dataView Is Nothing) Then
            ' Get the mouse position
            Dim location As Point = Cursor.Position
            ' The column rectangles are converted to screen coordinates because Cursor.Position is
            ' given in screen coordinates.
            Dim myRect1 As Rectangle = dataView.RectangleToScreen(dataView.GetColumnDisplayRectangle(0, True))
            Dim myRect2 As Rectangle = dataView.RectangleToScreen(dataView.GetColumnDisplayRectangle(1, True))

            If myRect1.Contains(location) Or
                myRect2.Contains(location) Then
                dataView.Cursor = Cursors.No
            Else
                dataView.Cursor = Cursors.Hand
            End If
        End If
    End Sub
    Private Sub pCellStateChanged(sender As Object, e As DataGridViewCellStateChangedEventArgs) Handles dataVoltas.CellStateChanged, dataCenik.CellStateChanged
        Dim dataView As DevComponents.DotNetBar.Controls.DataGridViewX =
                TryCast(sender, DevComponents.DotNetBar.Controls.DataGridViewX)
        If Not (dataView Is Nothing) Then
            With e.Cell
                ' When a focused grid selects a cell outside column 2, the selection moves to
                ' column 2 of the same row, so both keyboard and mouse land on the value.
                If dataView.Focused AndAlso (.ColumnIndex <> 2 And (.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected) Then
                    dataView.CurrentCell = dataView(2, .RowIndex)
                    dataView.Columns(2).Selected = True
                End If

            End With
        End If
    End Sub
    Private Sub pWorksCellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dataVoltas.CellClick, dataCenik.CellClick

        Dim dataView As DevComponents.DotNetBar.Controls.DataGridViewX =
            TryCast(sender, DevComponents.DotNetBar.Controls.DataGridViewX)

        If Not (dataView Is Nothing) Then
            ' A click in any column other than 3 moves the current cell to column 2 of the clicked
            ' row.
            If e.ColumnIndex <> 3 Then
                dataView.CurrentCell = dataView(2, e.RowIndex)
            End If
        End If
    End Sub
    Private Sub btnSaveAll_Click(sender As Object, e As EventArgs) Handles btnSaveAll.Click
        If Me.udReCalculate.Value <> 0 Then
            With frmMain.Revize.Cenik.Works
                ' For example, a value of 10 gives dMOD 1.1, so a price of 95 becomes
                ' Ceiling(104.5) = 105. A value of -10 gives 0.9, so 95 becomes Ceiling(85.5) =
                ' 86.
                Dim dMOD As Double = 1 + (Me.udReCalculate.Value / 100)
                ' The loop scales all Works.Count items, but the grid is updated only for rows
                ' that exist.
                For nIndex As Integer = 1 To .Count
                    .Item(nIndex).Cena = Math.Ceiling(.Item(nIndex).Cena * dMOD)
                    ' The price grid shows the new price, so a later record save keeps it.
                    If nIndex <= Me.dataCenik.RowCount Then Me.dataCenik(2, nIndex - 1).Value = .Item(nIndex).Cena
                Next
                .IsChanged = True
            End With
            MsgBoxChangeValues()
        End If

    End Sub
    Private Sub btnSaveVoltas_Click(sender As Object, e As EventArgs) Handles btnSaveVoltas.Click
        With frmMain.Revize.Cenik.Voltas
            For nIndex As Integer = 0 To 2
                ' Grid row nIndex maps to sales item nIndex + 1, and CInt converts the cell value
                ' to an integer.
                .Item(nIndex + 1).Value = CInt(Me.dataVoltas(2, nIndex).Value)
            Next
            .IsChanged = True
        End With
        MsgBoxChangeValues()

    End Sub
    Private Sub btnSaveRecords_Click(sender As Object, e As EventArgs) Handles btnSaveRecords.Click
        With frmMain.Revize.Cenik.Works
            For nIndex As Integer = 1 To 90
                ' All 90 prices are overwritten from grid column 2. A cell value that CDbl cannot
                ' convert raises an exception before IsChanged is set.
                .Item(nIndex).Cena = CDbl(Me.dataCenik(2, nIndex - 1).Value)
            Next
            .IsChanged = True
        End With
        MsgBoxChangeValues()

    End Sub
#End Region
End Class
