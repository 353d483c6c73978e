' Keeps report and price-list files in a zip archive and shows them in a grid, where each row
' holds the bare file name, its kind, its size in thousands of bytes, a time and, in column 4, a
' source path. The form has two modes, held in m_pNewMode. In new mode, added files are only
' listed, and they are written in one pass when the user saves. For an opened archive, every add
' and every remove goes into the zip at once, because the handler reopens it in update mode.
' m_pFileArchive names the file the handlers act on, and callers start the form with
' CreateNewArchive or OpenArchive; OpenArchive can flag the archive so that the Shown event asks
' at once whether to delete it.
Imports DevComponents.DotNetBar
Imports DevComponents.Editors.DateTimeAdv
Imports DevComponents.DotNetBar.Controls

Public Class frmArchive

    ''' <summary>
    ''' True while the grid lists files not yet written to any zip; CreateNewArchive sets it, and
    ''' OpenArchive and a completed save clear it.
    ''' </summary>
    Protected m_pNewMode As Boolean = False

    ''' <summary>
    ''' Held only for the span of one operation inside a handler, which opens it and disposes it
    ''' before finishing.
    ''' </summary>
    Protected m_pArchive As IO.Compression.ZipArchive
    ''' <summary>
    ''' Path of the zip on disk; it is empty while no archive is chosen, for example in new mode
    ''' before the first save.
    ''' </summary>
    Protected m_pFileArchive As String = ""
    ''' <summary>
    ''' When True, the Shown handler offers to delete the archive; being Protected Friend, it can
    ''' also be set from elsewhere in the assembly.
    ''' </summary>
    Protected Friend m_pOpenForDelete As Boolean = False

    Private Sub pShowDialogToAddFile(sender As Object, e As EventArgs) Handles btnAddFile.Click

        With Me.dlgOpen
            .Title = "Přidat soubory do Archivu"
            .InitialDirectory = CSTRING_APP_USER_PATH
            .Filter = "Revizní zprávy a Ceníky|*.rzf;*.rzc"
            .FilterIndex = 1
            .Multiselect = True
            .CheckFileExists = True
            .CheckPathExists = True
            .AutoUpgradeEnabled = True
            .FileName = ""
        End With

        Dim tmpResult As Windows.Forms.DialogResult = Me.dlgOpen.ShowDialog(Me)
        ' Reused for every chosen file and reset after each duplicate, so it only ever describes
        ' the current file.
        Dim tmpFileExistInArchive As Boolean = False

        If (tmpResult = DialogResult.OK) Then

            Dim tmpFileInfo As IO.FileInfo
            Dim tmpIndex As Integer = 0

            ' A name counts as already present when the bare file name in Cells(0) matches, in
            ' both modes, because the archive keeps bare file names as its entry names.
            For i As Integer = 0 To Me.dlgOpen.FileNames.Count - 1

                For Each tmpDataRow As DataGridViewRow In Me.dataView.Rows

                    If (IO.Path.GetFileName(Me.dlgOpen.FileNames(i)).Equals(tmpDataRow.Cells(0).Value)) Then

                        tmpFileExistInArchive = True
                        ' One match is enough; the jump skips the remaining rows and goes straight
                        ' to the decision for this file.
                        GoTo pkrDownToFileExistsInArchiveOrNot
                    End If
                Next
pkrDownToFileExistsInArchiveOrNot:
                If (tmpFileExistInArchive = False) Then

                    tmpFileInfo = My.Computer.FileSystem.GetFileInfo(Me.dlgOpen.FileNames(i))
                    tmpIndex = Me.dataView.Rows.Add

                    Me.dataView.Rows.Item(tmpIndex).Cells(0).Value = tmpFileInfo.Name
                    Me.dataView.Rows.Item(tmpIndex).Cells(0).ToolTipText = Me.dlgOpen.FileNames(i)

                    If (tmpFileInfo.Extension.Equals(".rzf")) Then
                        Me.dataView.Rows.Item(tmpIndex).Cells(1).Value = "Revize"
                    Else
                        Me.dataView.Rows.Item(tmpIndex).Cells(1).Value = "Ceník"
                    End If

                    ' Size in thousands of bytes as a Double; a 2500-byte file shows as 2.5.
                    Me.dataView.Rows.Item(tmpIndex).Cells(2).Value = tmpFileInfo.Length / 1000.0
                    Me.dataView.Rows.Item(tmpIndex).Cells(3).Value = tmpFileInfo.CreationTime
                    ' Column 4 keeps the full source path, which pSaveArchiveFile reads to build
                    ' the entries in new mode.
                    Me.dataView.Rows.Item(tmpIndex).Cells(4).Value = Me.dlgOpen.FileNames(i)

                    ' For an opened archive the file enters the zip right away, under its bare
                    ' name, so it matches Cells(0) for later removal and extraction by name.
                    If (Not Me.m_pNewMode) Then

                        Me.m_pArchive = IO.Compression.ZipFile.Open(Me.m_pFileArchive, IO.Compression.ZipArchiveMode.Update)
                        Call IO.Compression.ZipFileExtensions.CreateEntryFromFile(Me.m_pArchive, Me.dlgOpen.FileNames(i), tmpFileInfo.Name)
                        Me.m_pArchive.Dispose()

                        ' Only in this branch does the check box delete the source now; in new
                        ' mode the deletion waits until the save.
                        If (Me.checkDeleteAfter.Checked) Then
                            If (IO.File.Exists(Me.dlgOpen.FileNames(i))) Then
                                IO.File.Delete(Me.dlgOpen.FileNames(i))
                            End If
                        End If
                    End If
                Else
                    ' Clear the flag so the next chosen file is checked afresh.
                    tmpFileExistInArchive = False
                End If
            Next

            ' Saving is offered only in new mode, since an opened archive has already been
            ' written.
            Me.btnSaveArchive.Enabled = Me.m_pNewMode
            Me.btnRemoveFile.Enabled = True
            Me.btnRemoveAll.Enabled = True
            Me.checkDeleteAfter.Enabled = True

            If (Not Me.m_pNewMode) Then

                Me.btnExtract.Enabled = True
                Me.btnExtractAll.Enabled = True

                Call MsgBoxArchiveInfo(CSTRING_ARCHIVE_UPDATE_INFO)
            End If
        End If
    End Sub

    Private Sub pRemoveFileFromArchive(sender As Object, e As EventArgs) Handles btnRemoveFile.Click

        Dim tmpDeleteInFile As Boolean = False

        ' tmpDeleteInFile is True only when an opened archive is confirmed; a No leaves grid and
        ' archive as they are. In new mode the rows are removed from the grid alone.
        If (Not Me.m_pNewMode) Then

            Dim tmpResult As Windows.Forms.DialogResult = MsgBoxDeleteItem(CSTRING_ARCHIVE_PROMT_ITEM_DELETE)

            If (tmpResult = DialogResult.Yes) Then
                tmpDeleteInFile = True
            Else
                Exit Sub
            End If
        End If

        ' One confirmation above covers every selected row.
        If (Me.dataView.SelectedRows.Count > 0) Then

            Dim tmpSelectedDataGridViewRowCollection As DataGridViewSelectedRowCollection = Me.dataView.SelectedRows

            Dim tmpFileName As String = ""
            For Each tmpSelectedDataGridViewRow As DataGridViewRow In tmpSelectedDataGridViewRowCollection

                ' Each selected row is looked up again by name in the full row list, and the first
                ' row with that name is the one removed.
                tmpFileName = CStr(tmpSelectedDataGridViewRow.Cells(0).Value)

                For Each tmpDataGridViewRow As DataGridViewRow In Me.dataView.Rows

                    If (tmpDataGridViewRow.Cells(0).Value.Equals(tmpFileName)) Then

                        If (tmpDeleteInFile = True) Then

                            ' The zip is reopened for each name, so each deletion is written when
                            ' it is disposed, before the next name is handled.
                            Me.m_pArchive = IO.Compression.ZipFile.Open(Me.m_pFileArchive, IO.Compression.ZipArchiveMode.Update)

                            For k As Integer = 0 To Me.m_pArchive.Entries.Count - 1

                                ' Compares the entry's Name, the part after any folder; entries
                                ' added by this form have no folder, so it equals the grid name.
                                If (Me.m_pArchive.Entries(k).Name.Equals(tmpFileName)) Then

                                    Call Me.m_pArchive.Entries(k).Delete()
                                    Exit For
                                End If
                            Next

                            Me.m_pArchive.Dispose()
                        End If

                        Call Me.dataView.Rows.Remove(tmpDataGridViewRow)
                        GoTo pkrDownToNextDataGridViewRowCollectionLoop
                    End If
                Next
pkrDownToNextDataGridViewRowCollectionLoop:
            Next
        End If

        If (Not Me.m_pNewMode) Then
            Call MsgBoxArchiveInfo(CSTRING_ARCHIVE_UPDATE_INFO)
        End If

        ' Once the grid is empty the item buttons are turned off, while saving stays enabled in
        ' new mode.
        If (Me.dataView.Rows.Count < 1) Then

            Me.btnSaveArchive.Enabled = Me.m_pNewMode
            Me.btnRemoveFile.Enabled = False
            Me.btnRemoveAll.Enabled = False
            Me.btnExtract.Enabled = False
            Me.btnExtractAll.Enabled = False
            Me.checkDeleteAfter.Enabled = False

            ' The now empty archive file may be deleted from disk, which returns the form to its
            ' state with no archive chosen.
            If (MsgBoxDeleteBlankArchive() = DialogResult.Yes) Then
                If (IO.File.Exists(Me.m_pFileArchive)) Then
                    IO.File.Delete(Me.m_pFileArchive)
                End If

                Me.m_pFileArchive = ""
                Me.TitleText = CSTRING_ARCHIVE_TITLE_DEFAULT
                Me.btnNewArchive.Enabled = True
                Me.btnOpenArchive.Enabled = True
                Me.btnCloseArchive.Enabled = False
                Me.btnSaveArchive.Enabled = False
                Me.btnDeleteArchive.Enabled = False
                Me.btnAddFile.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selecting every row lets the single-row remover do the work, including its one confirmation
    ''' and the empty-archive prompt.
    ''' </summary>
    Private Sub pRemoveAllFilesFromArchive(sender As Object, e As EventArgs) Handles btnRemoveAll.Click
        Me.dataView.SelectAll()
        Call pRemoveFileFromArchive(sender, e)
    End Sub

    Private Sub pCloseMe(sender As Object, e As EventArgs) Handles btnCloseMe.Click

        ' Only an unsaved new list is at risk, because its files exist just as grid rows until
        ' pSaveArchiveFile writes them.
        If ((Me.m_pNewMode = True) And (Me.dataView.Rows.Count > 0)) Then

            Dim tmpResult As Windows.Forms.DialogResult = MsgBoxSavedFile(CSTRING_FILE_PROMT_SAVED)

            If (tmpResult = Windows.Forms.DialogResult.Yes) Then

                Call pSaveArchiveFile(sender, e)
            End If
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts the form in new mode with an empty grid and no target file; the file name is asked for
    ''' only on save, and btnAddFile is left as it was.
    ''' </summary>
    Public Sub CreateNewArchive()

        Me.m_pFileArchive = ""
        Me.m_pNewMode = True

        Me.TitleText = CSTRING_ARCHIVE_NEW
        Me.btnNewArchive.Enabled = False
        Me.btnCloseArchive.Enabled = False
        Me.btnSaveArchive.Enabled = False
        Me.btnDeleteArchive.Enabled = False
        Me.btnRemoveFile.Enabled = False
        Me.btnRemoveAll.Enabled = False
        Me.btnExtract.Enabled = False
        Me.btnExtractAll.Enabled = False
        Me.checkDeleteAfter.Checked = False
        Me.checkDeleteAfter.Enabled = False

        Me.dataView.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Fills the grid by extracting every entry to a temporary folder and reading each extracted
    ''' file's name, size and time, then sets the title and buttons for an opened archive. Column 4
    ''' stays empty because these files have no source path on disk.
    ''' </summary>
    Public Sub OpenArchive(ByVal strFilename As String, ByVal bForDelete As Boolean)

        ' Entries are extracted to this temp folder only to read their size and time from disk.
        ' ExtractToDirectory fails if a file with the same name is already there.
        Dim tmpDirInfo As New IO.DirectoryInfo(IO.Path.GetTempPath & "_RZATemp")
        Call tmpDirInfo.Create()

        Me.m_pNewMode = False
        Me.m_pFileArchive = strFilename

        Me.m_pArchive = IO.Compression.ZipFile.OpenRead(Me.m_pFileArchive)
        Try
            Call IO.Compression.ZipFileExtensions.ExtractToDirectory(Me.m_pArchive, IO.Path.GetTempPath & "_RZATemp")

            ' Rows are written by index from 0, so the grid has to be empty on entry, as
            ' pOpenArchiveFile ensures by clearing it first.
            Dim tmpIndex As Integer = 0

            ' GetFiles lists only top-level files, so entries stored in subfolders produce no row.
            For Each tmpFileInfo As IO.FileInfo In tmpDirInfo.GetFiles("*.*")

                With Me.dataView

                    .Rows.Add()
                    .Rows.Item(tmpIndex).Cells(0).Value = tmpFileInfo.Name

                    If (tmpFileInfo.Extension.Equals(".rzf")) Then
                        .Rows.Item(tmpIndex).Cells(1).Value = "Revize"
                    Else
                        .Rows.Item(tmpIndex).Cells(1).Value = "Ceník"
                    End If

                    .Rows.Item(tmpIndex).Cells(2).Value = tmpFileInfo.Length / 1000.0
                    ' Extraction gives the file the entry's time as its last write time.
                    .Rows.Item(tmpIndex).Cells(3).Value = tmpFileInfo.LastWriteTime
                    .Rows.Item(tmpIndex).Cells(4).Value = ""
                End With

                ' Each extracted file is removed as soon as it has been read; the folder itself
                ' goes in the Finally.
                tmpFileInfo.Delete()
                tmpIndex += 1
            Next

        Finally
            Me.m_pArchive.Dispose()
            ' Recursive, so a failed extraction leaves no files behind to stop the next open.
            Call tmpDirInfo.Delete(True)
        End Try

        Me.TitleText = CSTRING_ARCHIVE_TITLE_ACTIVE & IO.Path.GetFileNameWithoutExtension(Me.m_pFileArchive) & " ]"
        Me.btnNewArchive.Enabled = True
        Me.btnCloseArchive.Enabled = True
        Me.btnDeleteArchive.Enabled = True

        ' btnAddFile is enabled here only when entries exist; with none it keeps its previous
        ' state.
        If (Me.dataView.Rows.Count > 0) Then

            Me.btnAddFile.Enabled = True
            Me.btnRemoveFile.Enabled = True
            Me.btnRemoveAll.Enabled = True
            Me.btnExtract.Enabled = True
            Me.btnExtractAll.Enabled = True
        Else
            Me.btnSaveArchive.Enabled = Me.m_pNewMode
            Me.btnRemoveFile.Enabled = False
            Me.btnRemoveAll.Enabled = False
            Me.btnExtract.Enabled = False
            Me.btnExtractAll.Enabled = False
            Me.checkDeleteAfter.Enabled = False
        End If

        ' Nothing here clears the flag; the Shown handler reads it, and pDeleteArchiveFile clears
        ' it after a confirmed delete.
        If (bForDelete) Then
            Me.m_pOpenForDelete = True
        End If
    End Sub

    ''' <summary>
    ''' Adding is enabled here because CreateNewArchive leaves btnAddFile untouched.
    ''' </summary>
    Private Sub pCreateNewArchiveFile(sender As Object, e As EventArgs) Handles btnNewArchive.Click

        Me.btnAddFile.Enabled = True

        Call CreateNewArchive()
    End Sub

    ''' <summary>
    ''' Forgets the archive path and resets the grid and buttons; m_pNewMode is not changed and no
    ''' file on disk is touched.
    ''' </summary>
    Private Sub pCloseArchiveFile(sender As Object, e As EventArgs) Handles btnCloseArchive.Click

        Me.m_pFileArchive = ""
        Me.TitleText = CSTRING_ARCHIVE_TITLE_DEFAULT

        Me.dataView.Rows.Clear()

        Me.btnNewArchive.Enabled = True
        Me.btnOpenArchive.Enabled = True
        Me.btnCloseArchive.Enabled = False
        Me.btnSaveArchive.Enabled = False
        Me.btnDeleteArchive.Enabled = False
        Me.btnAddFile.Enabled = False
        Me.btnRemoveFile.Enabled = False
        Me.btnRemoveAll.Enabled = False
        Me.btnExtract.Enabled = False
        Me.btnExtractAll.Enabled = False
        Me.checkDeleteAfter.Enabled = False
    End Sub

    ''' <summary>
    ''' An unsaved new list is offered for saving before another archive replaces it in the grid.
    ''' </summary>
    Private Sub pOpenArchiveFile(sender As Object, e As EventArgs) Handles btnOpenArchive.Click

        If (Me.m_pNewMode = True) And (Me.dataView.Rows.Count > 0) Then

            Dim tmpResult As Windows.Forms.DialogResult = MsgBoxSavedFile(CSTRING_FILE_PROMT_SAVED)

            If (tmpResult = Windows.Forms.DialogResult.Yes) Then

                Call pSaveArchiveFile(sender, e)
            End If
        End If

        Dim tmpResult2 As Windows.Forms.DialogResult = ShowOpenArchiveDialog(Me.dlgOpen, Me)

        ' A cancelled dialog leaves the grid and the archive in use as they were.
        If (tmpResult2 = Windows.Forms.DialogResult.OK) Then

            Me.dataView.Rows.Clear()
            Me.btnSaveArchive.Enabled = False
            Call OpenArchive(Me.dlgOpen.FileName, False)
        End If
    End Sub

    ''' <summary>
    ''' Acts only in new mode: it asks for a target, writes each listed file as an entry, then
    ''' switches the form to the opened-archive state.
    ''' </summary>
    Private Sub pSaveArchiveFile(sender As Object, e As EventArgs) Handles btnSaveArchive.Click

        If (Me.m_pNewMode) Then

            Dim tmpResult As Windows.Forms.DialogResult = ShowSaveFileDialog(Me.dlgSave, Me, "Soubory Archivů|*.rza", "rza", 1)

            If (tmpResult = DialogResult.OK) Then

                Me.m_pFileArchive = Me.dlgSave.FileName

                ' Create mode cannot open a file that already exists, so an existing file at the
                ' chosen path is deleted first and thereby replaced.
                If (IO.File.Exists(Me.m_pFileArchive)) Then

                    IO.File.Delete(Me.m_pFileArchive)
                End If

                Me.m_pArchive = IO.Compression.ZipFile.Open(Me.m_pFileArchive, IO.Compression.ZipArchiveMode.Create)

                Dim tmpIndex As Integer = 0
                Try

                    For Each tmpDataGridViewRow As DataGridViewRow In Me.dataView.Rows

                        ' The entry name is the bare name from Cells(0) and the source is the path
                        ' from Cells(4), written with the fastest compression level.
                        Call IO.Compression.ZipFileExtensions.CreateEntryFromFile(Me.m_pArchive, CStr(tmpDataGridViewRow.Cells(4).Value), CStr(tmpDataGridViewRow.Cells(0).Value), IO.Compression.CompressionLevel.Fastest)

                        If (Me.checkDeleteAfter.Checked) Then
                            IO.File.Delete(CStr(tmpDataGridViewRow.Cells(4).Value))
                        End If

                        ' After writing, column 4 gets the row's position as text, "0" and "1" for
                        ' the first two rows, so no source path remains in the grid.
                        tmpDataGridViewRow.Cells(4).Value = tmpIndex.ToString
                        tmpIndex += 1
                    Next
                Catch ex As IO.IOException
                    ' A source file that is gone stops the save; the archive is still closed.
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly, CERROR_TITLE)
                    Exit Sub
                Finally
                    Me.m_pArchive.Dispose()
                End Try

                Call MsgBoxArchiveInfo(CSTRING_ARCHIVE_CREATE_INFO)

                Me.btnNewArchive.Enabled = True
                Me.btnAddFile.Enabled = True
                Me.btnCloseArchive.Enabled = True
                Me.btnSaveArchive.Enabled = False
                Me.btnDeleteArchive.Enabled = True
                Me.btnExtract.Enabled = True
                Me.btnExtractAll.Enabled = True
                Me.checkDeleteAfter.Enabled = False
                Me.TitleText = CSTRING_ARCHIVE_TITLE_ACTIVE & IO.Path.GetFileNameWithoutExtension(Me.m_pFileArchive) & " ]"

                ' Cleared last, after the zip is written; from here on, adds and removes go
                ' straight into the file.
                Me.m_pNewMode = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both extract buttons, and the sender's caption tells them apart.
    ''' </summary>
    Private Sub pExtractFileFromArchive(sender As Object, e As EventArgs) Handles btnExtract.Click, btnExtractAll.Click

        With Me.dlgFolder
            .Description = "Extrahovat soubor(y) do složky..."
            .SelectedPath = CSTRING_APP_USER_PATH
        End With

        If (Me.dlgFolder.ShowDialog(Me) = Windows.Forms.DialogResult.OK) Then

            ' Read mode is enough here, and the Finally disposes the zip on every path out of the
            ' Try.
            Me.m_pArchive = IO.Compression.ZipFile.Open(Me.m_pFileArchive, IO.Compression.ZipArchiveMode.Read)
            Try

                Dim tmpFunctionButton As DevComponents.DotNetBar.ButtonX = TryCast(sender, DevComponents.DotNetBar.ButtonX)

                If (TypeOf (tmpFunctionButton) Is ButtonX) Then

                    ' The Extract All button is recognized by an equal caption, so any button
                    ' showing that same text extracts everything.
                    If (tmpFunctionButton.Text.Equals(Me.btnExtractAll.Text)) Then

                        Call IO.Compression.ZipFileExtensions.ExtractToDirectory(Me.m_pArchive, Me.dlgFolder.SelectedPath)
                    Else

                        ' Selected rows are looked up by full entry name, and a row whose entry is
                        ' not found is skipped without a message.
                        For Each tmpSelectedDataGridViewRow As DataGridViewRow In Me.dataView.Rows

                            If (tmpSelectedDataGridViewRow.Selected) Then

                                ' Extrahujeme jen vům vybraný soubor
                                Dim tmpEntry As IO.Compression.ZipArchiveEntry = Me.m_pArchive.GetEntry(CStr(tmpSelectedDataGridViewRow.Cells(0).Value))
                                If (tmpEntry IsNot Nothing) Then
                                    ' The target path joins the chosen folder and the bare name
                                    ' with a backslash.
                                    Call IO.Compression.ZipFileExtensions.ExtractToFile(tmpEntry, Me.dlgFolder.SelectedPath & "\" & tmpSelectedDataGridViewRow.Cells(0).Value)
                                End If
                            End If
                        Next
                    End If
                End If
            Catch ex As IO.IOException
                ' A file of the same name in the folder stops the extraction; the archive is
                ' still closed.
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, CERROR_TITLE)
                Exit Sub
            Finally
                Me.m_pArchive.Dispose()
            End Try
            ' Reached only when extraction raised no IOException.
            Call MsgBoxArchiveInfo("<div><b>Vybrané soubory byly úspěšně extrahovány.</b></div><div>do zvoleného adresáře """ & Me.dlgFolder.SelectedPath & """</div>")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the archive file after confirmation and then resets the form through
    ''' pCloseArchiveFile; a No leaves everything, m_pOpenForDelete included, unchanged.
    ''' </summary>
    Private Sub pDeleteArchiveFile(sender As Object, e As EventArgs) Handles btnDeleteArchive.Click

        Dim tmpResult As Windows.Forms.DialogResult = MsgBoxDeleteValue(CSTRING_ARCHIVE_PROMT_FILE_DELETE)

        If (tmpResult = DialogResult.Yes) Then

            If (IO.File.Exists(Me.m_pFileArchive)) Then
                IO.File.Delete(Me.m_pFileArchive)
            End If

            Call Me.pCloseArchiveFile(sender, e)
            Me.m_pOpenForDelete = False
        End If
    End Sub

    ''' <summary>
    ''' Runs when the form first appears, so an archive opened for deletion is offered for deletion
    ''' straight away.
    ''' </summary>
    Private Sub frmArchive_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        If (Me.m_pOpenForDelete) Then
            Call Me.pDeleteArchiveFile(sender, e)
        End If
    End Sub
End Class
