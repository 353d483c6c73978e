Imports CenikRevizi

''' <summary>Dialogy hlavního okna tak, jak je otevírají jeho tlačítka (úlohy 8, 11, 12, 13, 15, 19).</summary>
<Collection("UI")>
Public Class DialogTests
    Inherits MainWindowTest

    <Fact>
    Public Sub InvoiceDialogRefusesBadValuesThenSavesIntoBilling()
        ' Open without a licence answers the DEMO question with No before the test goes on.
        Dim pMain As frmMain = MainWindow.Open()
        Dim nTab As Integer = -1
        ' OnDialog runs once, from the message loop, when the invoice dialog opened by ClickItem
        ' first appears. Message boxes raised by its PerformClick calls are answered OK by the
        ' same timer, and their texts are gathered in Texts. An exception inside the lambda closes
        ' the form and is rethrown by Dispose at the end of the Using block, so the asserts come
        ' after that block.
        Dim pAnswer As New DialogAnswer(DialogResult.OK, Nothing,
            Sub(f)
                Dim d As frmDlgFakturace = DirectCast(f, frmDlgFakturace)
                ' The tab the dialog opens on is recorded here and must be index 2.
                nTab = d.tabClient.SelectedTabIndex
                d.btnFSave.PerformClick()                        ' chybí číslo faktury
                d.txtFFaktura.Text = "2026/5" : d.txtFSmlouva.Text = "S-1" : d.txtFObjednavka.Text = "O-9"
                d.btnFSave.PerformClick()                        ' způsob úhrady nenastaven
                ' Index 2 of the payment combo box must map to CFaktura.eUhrada.ePrevod, as
                ' checked after saving.
                d.cbFUhrada.SelectedIndex = 2
                ' The dates are typed as dd.MM.yyyy text, which relies on the cs-CZ culture set by
                ' UseTempFolders. Splatnost 20.05 falls after plnění 15.05, so this save is
                ' refused; moving plnění to 25.05 lets the next one pass.
                d.dtpFVystaveni.Text = "10.05.2026" : d.dtpFSplatnost.Text = "20.05.2026" : d.dtpFPlneni.Text = "15.05.2026"
                d.btnFSave.PerformClick()                        ' splatnost po plnění
                d.dtpFPlneni.Text = "25.05.2026"
                d.udFDPH.Value = 15
                ' Sleva 10 must reach both Revize.Faktura and the main window's udSleva control.
                d.udFSleva.Value = 10
                d.btnFSave.PerformClick()
                d.btnFOK.PerformClick()
            End Sub)
        Using pAnswer
            ClickItem(pMain, "btnEditFakturu")
        End Using
        Assert.Equal(2, nTab)
        ' Each shown text is cut at its first vbCr and compared with the first line of each error
        ' constant after MessageBoxEx.PlainText. The collected texts must be exactly these three,
        ' in the order the saves were refused.
        Assert.Equal({CERROR_FAKTURA_NUMBER, CERROR_FAKTURA_URADA, CERROR_FAKTURA_DATE_SPLATNOST}.Select(Function(s) DevComponents.DotNetBar.MessageBoxEx.PlainText(s).Split(CChar(vbCr))(0)),
                     pAnswer.Texts.Select(Function(s) s.Split(CChar(vbCr))(0)))
        With pMain.Revize.Faktura
            Assert.Equal("2026/5", .Cislo)
            Assert.Equal(CFaktura.eUhrada.ePrevod, .Uhrada)
            Assert.Equal(New Date(2026, 5, 25), .Plneni)
            Assert.Equal(15.0, .DPH)
            Assert.Equal(10, .Sleva)
        End With
        Assert.Equal(10, pMain.udSleva.Value)
    End Sub

    <Fact>
    Public Sub CustomerDialogRefusesEmptyNameBadMailAndStartAfterEnd()
        Dim pMain As frmMain = MainWindow.Open()
        Dim pAnswer As New DialogAnswer(DialogResult.OK, Nothing,
            Sub(f)
                Dim d As frmDlgFakturace = DirectCast(f, frmDlgFakturace)
                ' The customer page uses the same frmDlgFakturace form, driven through its
                ' O-prefixed controls.
                d.btnOSave.PerformClick()
                d.txtOName.Text = "Obec" : d.txtOAddress.Text = "Náves 1" : d.txtOObjekt.Text = "Škola" : d.txtOMail.Text = "obec@lhota"
                d.btnOSave.PerformClick()
                d.txtOMail.Text = "obec@lhota.cz"
                ' OD 02.03 is after DO 01.03, so that save fails with CERROR_ODBERATEL_DATE_OD; DO
                ' 31.03 makes the range valid.
                d.dtpOOD.Text = "02.03.2026" : d.dtpODO.Text = "01.03.2026"
                d.btnOSave.PerformClick()
                d.dtpODO.Text = "31.03.2026"
                d.btnOSave.PerformClick()
                d.btnOOK.PerformClick()
            End Sub)
        Using pAnswer
            ClickItem(pMain, "btnEditOdberatel")
        End Using
        ' Here the whole PlainText of each constant equals the first line of the shown text, so
        ' these three constants are single-line.
        Assert.Equal({CERROR_ODBERATEL_NAME, CERROR_MAIL, CERROR_ODBERATEL_DATE_OD}.Select(Function(s) DevComponents.DotNetBar.MessageBoxEx.PlainText(s)),
                     pAnswer.Texts.Select(Function(s) s.Split(CChar(vbCr))(0)))
        Assert.Equal("Škola", pMain.Revize.Odberatel.Objekt)
        Assert.Equal(New Date(2026, 3, 31), pMain.Revize.Odberatel.ObdobiDo)
    End Sub

    <Fact>
    Public Sub PriceListEditorSavesPricesFeesAndPercentageThenOffersNewDefault()
        ' bLicensed sets m_pIsAppFull to True before Show, which skips the DEMO question. A
        ' quantity of 1 on row 0 of data_1 gives that row a priced total.
        Dim pMain As frmMain = MainWindow.Open(bLicensed:=True)
        TypeIntoCell(pMain.data_1, 3, 0, "1")
        ' Every message box in this run gets No, including the closing offer to make the list the
        ' new default. The caption of the last shown window must be
        ' CSTRING_FILE_PROMT_TITLE_SAVED.
        Dim pAnswer As New DialogAnswer(DialogResult.No, Nothing,
            Sub(f)
                Dim d As frmDlgCenik = DirectCast(f, frmDlgCenik)
                ' The Cena of the first list row is set to 90. After udReCalculate at −50 and
                ' btnSaveAll, main-window row 0 shows 90 × 0.5 = 45.
                TypeIntoCell(d.dataCenik, 2, 0, "90")
                d.btnSaveRecords.PerformClick()
                ' This Volta value is saved before the percentage step, and data_8 still shows 35
                ' afterwards.
                TypeIntoCell(d.dataVoltas, 2, 0, "35")
                d.btnSaveVoltas.PerformClick()
                d.udReCalculate.Value = -50
                d.btnSaveAll.PerformClick()
                d.btnSaveRecords.PerformClick()                  ' mřížka už ukazuje nové ceny
                d.btnClose.PerformClick()
            End Sub)
        Using pAnswer
            ClickItem(pMain, "btnCenikEdit")
        End Using
        Assert.Equal(CSTRING_FILE_PROMT_TITLE_SAVED, pAnswer.Captions.Last())
        Assert.Equal(45.0, pMain.data_1(4, 0).Value)
        Assert.Equal(51.0, pMain.data_1(4, 1).Value)          ' 101 * 0,5 zaokrouhleno nahoru
        Assert.Equal(35, pMain.data_8(2, 0).Value)
        ' After editing, the list is no longer a named file, so the title shows it as unsaved.
        Assert.Equal(CSTRING_APP_TITLE & " - [ neuložený ]", pMain.Text)

        ' Uložení jako výchozí ceník nesmaže neuložené úpravy revize.
        Using New DialogAnswer(DialogResult.Yes, Nothing,
            Sub(f)
                DirectCast(f, frmDlgCenik).btnSaveVoltas.PerformClick()
                DirectCast(f, frmDlgCenik).btnClose.PerformClick()
            End Sub)
            ClickItem(pMain, "btnCenikEdit")
        End Using
        Assert.True(pMain.Revize.IsChanged)
    End Sub

    <Fact>
    Public Sub LicenceDialogRefusesMissingWrongAndDamagedData()
        Dim pMain As frmMain = MainWindow.Open()
        pMain.AppUser.Name = "Jan Novák"
        ' The damaged file is plain text. The other file is encrypted with the licence file key
        ' and holds well-formed sections but a wrong key and an empty ACTIVATED value.
        Dim sDamaged As String = Path.Combine(m_strRoot, "poskozena.lic")
        File.WriteAllText(sDamaged, "není šifra")
        Dim sWrongKey As String = Path.Combine(m_strRoot, "cizi.lic")
        WriteToCipherFile(":LICENCE:" & vbCrLf & ":USER:" & vbCrLf & "Eva" & vbCrLf & ":COMPANY:" & vbCrLf & "Firma" & vbCrLf &
                          ":KEY:" & vbCrLf & "klíč" & vbCrLf & ":ACTIVATED:" & vbCrLf, sWrongKey, "IRIS_LIC_FILE_PASSWORD_SET")
        Dim sShown As String = Nothing
        Dim pAnswer As New DialogAnswer(DialogResult.OK)
        pAnswer.OnDialog =
            Sub(f)
                Dim d As frmDlgLicence = DirectCast(f, frmDlgLicence)
                ' The name field is prefilled from AppUser.Name, which the test set just before
                ' opening.
                sShown = d.txtName.Text
                d.btnOK.PerformClick()                           ' chybí firma a klíč
                d.txtCompany.Text = "Elektro s.r.o." : d.txtKey.Text = "ABC"
                d.btnOK.PerformClick()                           ' klíč neplatí
                ' DialogAnswer reads File on every tick, so changing it here decides what the next
                ' file dialog opened by btnFromFile receives.
                pAnswer.File = sDamaged
                d.btnFromFile.PerformClick()
                pAnswer.File = sWrongKey
                d.btnFromFile.PerformClick()
                d.btnStorno.PerformClick()
            End Sub
        Using pAnswer
            ClickItem(pMain, "btnLicenceUser")
        End Using
        Assert.Equal("Jan Novák", sShown)
        Dim sInvalid As String = "Chybné zadání dat !" & vbCrLf & "Zadané údaje nejsou platné."
        Assert.Equal({sInvalid, sInvalid, "Chyba čtení ze souboru !" & vbCrLf & "Soubor je poškozen a nelze jej správně načíst.",
                      "Chyba čtení ze souboru !" & vbCrLf & "Zadané údaje nejsou platné."}, pAnswer.Texts.Where(Function(t) t <> ""))
        ' No attempt was valid, so the program must still run unlicensed.
        Assert.False(CBool(GetMember(pMain, "m_pIsAppFull")))
    End Sub

    <Fact>
    Public Sub AboutShowsAssemblyInformation()
        Dim pMain As frmMain = MainWindow.Open()
        Dim sTexts As String() = Nothing
        Using New DialogAnswer(DialogResult.OK, Nothing,
            Sub(f)
                Dim d As frmDlgAbout = DirectCast(f, frmDlgAbout)
                sTexts = {d.lblProdukt.Text, d.lblCopyright.Text, d.lblDescription.Text, d.lblCompany.Text}
                d.btnOK.PerformClick()
            End Sub)
            ClickItem(pMain, "btnAbout")
        End Using
        Assert.Equal({"Aplikace Fakturační ceník elektrorevizí verze 1.0.0.0", "Copyright © Example Company 2016",
                      "Fakturační podklad k úkonům provedeným při revizi elektrických zařízení a hromosvodu", "Example Company"}, sTexts)
    End Sub

    <Fact>
    Public Sub NewArchiveTakesFilesAndSavesZipDeletingSources()
        Dim pMain As frmMain = MainWindow.Open()
        Dim sRevize As String = Path.Combine(CSTRING_APP_USER_PATH, "a.rzf")
        Dim sCenik As String = Path.Combine(CSTRING_APP_USER_PATH, "b.rzc")
        File.WriteAllText(sRevize, "revize") : File.WriteAllText(sCenik, "cenik")
        Dim sSameName As String = Path.Combine(m_strRoot, "a.rzf")
        File.WriteAllText(sSameName, "jinde")
        Dim sArchive As String = Path.Combine(CSTRING_APP_USER_PATH, "archiv.rza")
        Dim nRows As Integer
        Dim pAnswer As New DialogAnswer(DialogResult.OK)
        pAnswer.OnDialog =
            Sub(f)
                Dim d As frmArchive = DirectCast(f, frmArchive)
                pAnswer.File = sRevize : d.btnAddFile.PerformClick()
                d.btnAddFile.PerformClick()                      ' podruhé se nepřidá
                pAnswer.File = sSameName : d.btnAddFile.PerformClick()   ' ani stejné jméno odjinud
                pAnswer.File = sCenik : d.btnAddFile.PerformClick()
                nRows = d.dataView.Rows.Count
                ' checkDeleteAfter makes saving the archive delete the added source files, which
                ' is checked after the Using block.
                d.checkDeleteAfter.Checked = True
                pAnswer.File = sArchive : d.btnSaveArchive.PerformClick()
                d.btnCloseMe.PerformClick()
            End Sub
        Using pAnswer
            ClickItem(pMain, "btnArchiveCreate")
        End Using
        Assert.Equal(2, nRows)
        Using pZip As IO.Compression.ZipArchive = IO.Compression.ZipFile.OpenRead(sArchive)
            ' Entries are stored under file names only, so only a.rzf and b.rzc appear, sorted by
            ' name.
            Assert.Equal({"a.rzf", "b.rzc"}, pZip.Entries.Select(Function(z) z.Name).OrderBy(Function(n) n))
        End Using
        Assert.False(File.Exists(sRevize))
        Assert.False(File.Exists(sCenik))
    End Sub

    <Fact>
    Public Sub OpenedArchiveExtractsRemovesAndIsDeleted()
        Dim pMain As frmMain = MainWindow.Open()
        Dim sArchive As String = Path.Combine(CSTRING_APP_USER_PATH, "stary.rza")
        Using pZip As IO.Compression.ZipArchive = IO.Compression.ZipFile.Open(sArchive, IO.Compression.ZipArchiveMode.Create)
            For Each sName As String In {"x.rzf", "y.rzc"}
                Using pWriter As New StreamWriter(pZip.CreateEntry(sName).Open())
                    pWriter.Write(sName)
                End Using
            Next
        End Using
        Dim sListed As String() = Nothing
        Dim nAfterNo, nAfterCancel As Integer
        ' The archive path and Yes answer the file dialog and any questions before the archive
        ' form opens; inside the form, Answer is changed before each step.
        Dim pAnswer As New DialogAnswer(DialogResult.Yes, sArchive)
        pAnswer.OnDialog =
            Sub(f)
                Dim d As frmArchive = DirectCast(f, frmArchive)
                sListed = d.dataView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).OrderBy(Function(n) n).ToArray()
                ' The first extraction is answered OK. Only one success text may appear, so the
                ' second run into existing files must not report success again.
                pAnswer.Answer = DialogResult.OK : d.btnExtractAll.PerformClick()
                d.btnExtractAll.PerformClick()                   ' soubory už ve složce jsou
                Dim pRow As DataGridViewRow = d.dataView.Rows.Cast(Of DataGridViewRow).First(Function(r) "x.rzf".Equals(r.Cells(0).Value))
                d.dataView.ClearSelection() : pRow.Selected = True
                ' Removal answered No keeps both rows; answered Yes, it drops the selected x.rzf.
                pAnswer.Answer = DialogResult.No : d.btnRemoveFile.PerformClick()
                nAfterNo = d.dataView.Rows.Count
                pAnswer.Answer = DialogResult.Yes : d.btnRemoveFile.PerformClick()
                ' With File set to Nothing, the file dialog gets Cancel, and the list must stay at
                ' the single remaining row.
                pAnswer.File = Nothing : pAnswer.Answer = DialogResult.Cancel : d.btnOpenArchive.PerformClick()
                nAfterCancel = d.dataView.Rows.Count
                d.btnCloseMe.PerformClick()
            End Sub
        Using pAnswer
            ClickItem(pMain, "btnArchiveOpen")
        End Using
        Assert.Equal({"x.rzf", "y.rzc"}, sListed)
        Assert.Single(pAnswer.Texts.Where(Function(t) t.StartsWith("Vybrané soubory byly úspěšně extrahovány.")))
        Assert.Equal(2, nAfterNo)
        Assert.Equal(1, nAfterCancel)
        ' y.rzc was extracted into the user folder with the content written to its entry, which is
        ' its own name.
        Assert.Equal("y.rzc", File.ReadAllText(Path.Combine(CSTRING_APP_USER_PATH, "y.rzc")))
        Using pZip As IO.Compression.ZipArchive = IO.Compression.ZipFile.OpenRead(sArchive)
            ' Removing a row also rewrote the archive on disk, leaving only y.rzc.
            Assert.Equal({"y.rzc"}, pZip.Entries.Select(Function(z) z.Name))
        End Using

        ' The path selects the archive to delete and Yes confirms it; the OnDialog lambda only
        ' closes an archive form if one opens.
        Using New DialogAnswer(DialogResult.Yes, sArchive, Sub(f) DirectCast(f, frmArchive).btnCloseMe.PerformClick())
            ClickItem(pMain, "btnArchiveDelete")
        End Using
        Assert.False(File.Exists(sArchive))
    End Sub

    <Fact>
    Public Sub CalculatorOpensOnceAndComputes()
        Dim pMain As frmMain = MainWindow.Open()
        ClickItem(pMain, "btnCalculator")
        ' A second click must not open another calculator, so only one frmCalc is counted below.
        ClickItem(pMain, "btnCalculator")
        Dim pCalcs As frmCalc() = Application.OpenForms.OfType(Of frmCalc).ToArray()
        Assert.Single(pCalcs)
        Assert.True(pMain.IsActiveCalc)
        ' 12 + 3 gives 15, then × 2 gives 30. The expected 30 rather than 18 shows that each
        ' operator is applied in the order the keys are pressed.
        For Each sKey As String In {"1", "2", "+", "3", "*", "2", "="}
            pCalcs(0).Controls.OfType(Of Button).First(Function(b) b.Text = sKey).PerformClick()
        Next
        Assert.Equal("30", pCalcs(0).txtDisplay.Text)
        pCalcs(0).Close()
        ' Pump lets the close be processed before IsActiveCalc is checked for False.
        Pump()
        Assert.False(pMain.IsActiveCalc)
    End Sub
End Class
