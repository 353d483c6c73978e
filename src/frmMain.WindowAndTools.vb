' Handles the main window's own events and its tool buttons: it shows print preview for generated
' documents, saves the theme on close and, on the first show, moves data files into the user
' folder and offers the licence dialog. It also runs the web browser toolbar, the zoom slider, a
' single calculator window and the archive dialogs. Shared form fields such as m_pFirstActivate,
' m_pIsAppFull, m_pIsActiveCalc and m_pIsZoomEnable decide which branches run.
Option Explicit On
Option Infer Off
Imports System.IO
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports Microsoft.Win32

Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

#Region "Proměnné"

#End Region
#Region "Formsová Metoda"

    ''' <summary>
    ''' Print preview opens only for a document whose Tag is "REVIZE" or "FAKTURA" and only once it
    ''' has loaded non-empty text, so a blank page never reaches the preview dialog.
    ''' </summary>
    Private Sub browserView_DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles browserView.DocumentCompleted
        If (sender.Tag = "REVIZE") Or (sender.Tag = "FAKTURA") Then
            If browserView.DocumentText.Equals("") = False Then
                browserView.ShowPrintPreviewDialog()
            End If
        End If
    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        'Při změně rozměru okna je třeba přizpůsobit šířku Irisové lůty
        lblIris.Width = statusBar.Width - 315
    End Sub

    ''' <summary>
    ''' CreateSubKey opens the key or creates it if absent. The Finally block closes it even when
    ''' SetValue throws, so the handle is always released.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'zůstane nastaven poslední styl prostředí
        Dim pData As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\GALVAVIO s.r.o.\Revizní ceník 2016")
        Try
            pData.SetValue(CSTRING_REGISTRY_THEME_VALUE, styleManager.ManagerStyle)
        Finally
            'Vyvoláním pData.close logicky deklarované klíče uvolní cpu a ostatní zdroje
            pData.Close()
        End Try
    End Sub

    Private Sub btnAppExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAppExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The move runs only while the user folder does not exist yet. Once the folder is created,
    ''' later starts skip it, so the files are moved at most once.
    ''' </summary>
    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        If (m_pFirstActivate) Then
            If Not (System.IO.Directory.Exists(CSTRING_APP_USER_PATH)) Then
                'dokud nebyl vytvořen adresář, nemuselo být nic přesunuto

                'Vytvoření adresáře a přesunutí dat
                System.IO.Directory.CreateDirectory(CSTRING_APP_USER_PATH)

                'Project->shared->modul
                Dim pSourceData As DirectoryInfo = New DirectoryInfo(CSTRING_APP_DATA_PATH)
                '-přesun .rzf
                For Each resordFile As System.IO.FileInfo In pSourceData.GetFiles("*.rzf")
                    ' The target folder was created just above and is empty, so MoveTo cannot meet
                    ' a file of the same name here.
                    resordFile.MoveTo(CSTRING_APP_USER_PATH & "\" & resordFile.Name)
                Next
                '-přesun .rzc
                For Each resordFile As System.IO.FileInfo In pSourceData.GetFiles("*.rzc")
                    ' default.rzc stays in the shared data folder; every other .rzc file moves to
                    ' the user folder.
                    If (resordFile.Name.Equals("default.rzc") = False) Then
                        resordFile.MoveTo(CSTRING_APP_USER_PATH & "\" & resordFile.Name)
                    End If
                Next
            End If
        End If

        'pokud aplikace není plná, při prvním aktivaci se musí spustit
        If (m_pFirstActivate = True) And (m_pIsAppFull = False) Then
            ' The flag is cleared before the prompt, so a copy that is not full shows the demo
            ' message only on the first show.
            m_pFirstActivate = False
            If MsgBoxErrAppDemo() = Windows.Forms.DialogResult.Yes Then
                pShowLicenceDialog(sender, e)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Also handles the licence button. Only an OK result marks the copy as full and writes the
    ''' user details to the LocalMachine hive. Writing there can fail without administrator rights,
    ''' and the Finally block still closes the key.
    ''' </summary>
    Private Sub pShowLicenceDialog(ByVal sender As Object, ByVal e As EventArgs) Handles btnLicenceUser.Click
        Dim pDialogLicence As frmDlgLicence = New frmDlgLicence()
        If pDialogLicence.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            m_pIsAppFull = True
            Dim pData As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\GALVAVIO s.r.o.\Revizní ceník 2016")
            With m_pAppUser
                Try
                    pData.SetValue("User", .Name)
                    ' The "Company" value is filled from the Address member.
                    pData.SetValue("Company", .Address)
                    pData.SetValue("Key", .Key)
                    pData.SetValue("Phone", .Phone)
                    pData.SetValue("Email", .Email)
                Finally
                    pData.Close()
                End Try
            End With
        End If

    End Sub

    ''' <summary>
    ''' After each navigation the address box shows the real URL, and the back and forward buttons
    ''' follow the browser's own history state.
    ''' </summary>
    Private Sub browserWeb_Navigated(ByVal sender As Object, ByVal e As WebBrowserNavigatedEventArgs) Handles browserWeb.Navigated
        cbBrowserAdress.Text = e.Url.ToString
        btnBrowserNext.Enabled = browserWeb.CanGoForward
        btnBrowsrBack.Enabled = browserWeb.CanGoBack
    End Sub

    ''' <summary>
    ''' One handler serves all six toolbar buttons and tells them apart by Name. A sender that is
    ''' not a ButtonItem is ignored.
    ''' </summary>
    Private Sub WebBrowserToolBoxClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowserPrint.Click, btnBrowserStop.Click, btnBrowserRefresh.Click, btnBrowsrBack.Click, btnBrowserNext.Click, btnBrowserGo.Click
        Dim pButton As ButtonItem = TryCast(sender, ButtonItem)
        If pButton Is Nothing = False Then
            Select Case pButton.Name
                Case btnBrowserPrint.Name
                    browserWeb.ShowPrintDialog()
                Case btnBrowserStop.Name
                    browserWeb.Stop()
                Case btnBrowserRefresh.Name
                    browserWeb.Refresh()
                Case btnBrowsrBack.Name
                    If browserWeb.CanGoBack Then browserWeb.GoBack()
                Case btnBrowserNext.Name
                    If browserWeb.CanGoForward Then browserWeb.GoForward()
                ' An empty address is skipped. Otherwise the text is passed through
                ' CommandParameter to cmdBrowserToWeb.
                Case btnBrowserGo.Name
                    If String.IsNullOrEmpty(cbBrowserAdress.Text) = False Then
                        btnBrowserGo.CommandParameter = cbBrowserAdress.Text
                        cmdBrowserToWeb.Execute(btnBrowserGo)
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' While this is True, btnCalculator_Click opens no new calculator, so only one calculator
    ''' window exists at a time.
    ''' </summary>
    Public Property IsActiveCalc As Boolean
        Get
            Return m_pIsActiveCalc
        End Get
        Set(ByVal value As Boolean)
            m_pIsActiveCalc = value
        End Set
    End Property

    Private Sub btnCalculator_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalculator.Click
        If (m_pIsActiveCalc = False) Then
            Dim pNewCalc As frmCalc = New frmCalc
            m_pIsActiveCalc = True
            pNewCalc.Show(Me)

        End If
    End Sub

    ''' <summary>
    ''' The slider holds an offset from 100 %: a value of 0 gives 100 %, 50 gives 150 % and -30
    ''' gives 70 %. The offset is applied only while m_pIsZoomEnable is True.
    ''' </summary>
    Private Sub sliderZoom_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sliderZoom.ValueChanged
        If (m_pIsZoomEnable) Then
            Dim pBrowser As WebBrowser

            ' Tab 1 is the document view and tab 2 the web browser. Any other tab counts only if
            ' its first child control is a WebBrowser; otherwise pBrowser stays Nothing and no
            ' zoom happens.
            Select Case tabClient.SelectedTabIndex
                Case 1
                    pBrowser = browserView
                Case 2
                    pBrowser = browserWeb
                Case Else
                    pBrowser = TryCast(tabClient.SelectedTab.AttachedControl.Controls(0), WebBrowser)
            End Select

            If (pBrowser Is Nothing = False) Then
                PerformZoom(pBrowser, sliderZoom.Value + 100)
                ' The raw slider value is kept in the tab's Tag, so each tab has its own zoom
                ' setting.
                tabClient.SelectedTab.Tag = sliderZoom.Value
                sliderZoom.Text = (sliderZoom.Value + 100).ToString() & " %"
            End If
        End If

    End Sub

    Private Sub btnArchiveCreate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnArchiveCreate.Click
        ribbonTabSettings.Select()
        Dim pNewArchive As frmArchive = New frmArchive
        pNewArchive.CreateNewArchive()
        pNewArchive.ShowDialog(Me)
    End Sub

    Private Sub btnArchiveOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnArchiveOpen.Click
        ribbonTabSettings.Select()

        ' Only an archive the user chose and confirmed is opened, and saving and delete-after are
        ' disabled for it.
        If (ShowOpenArchiveDialog(dlgOpenFile, Me) = Windows.Forms.DialogResult.OK) Then
            Dim pOpenArchive As frmArchive = New frmArchive
            pOpenArchive.btnSaveArchive.Enabled = False
            pOpenArchive.checkDeleteAfter.Enabled = False
            pOpenArchive.OpenArchive(dlgOpenFile.FileName, False)
            pOpenArchive.ShowDialog(Me)
        End If
    End Sub

    Private Sub btnArchiveDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnArchiveDelete.Click
        ribbonTabSettings.Select()

        If (ShowOpenArchiveDialog(dlgOpenFile, Me) = Windows.Forms.DialogResult.OK) Then
            Dim pOpenArchive As frmArchive = New frmArchive
            pOpenArchive.btnSaveArchive.Enabled = False
            pOpenArchive.checkDeleteAfter.Enabled = False
            ' Unlike btnArchiveOpen_Click, this passes True as the second argument of OpenArchive.
            pOpenArchive.OpenArchive(dlgOpenFile.FileName, True)
            pOpenArchive.ShowDialog(Me)
        End If
    End Sub

#End Region

End Class
