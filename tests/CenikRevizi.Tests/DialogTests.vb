Imports CenikRevizi

''' <summary>Dialogy hlavního okna tak, jak je otevírají jeho tlačítka (úlohy 8, 11, 12, 13, 15, 19).</summary>
<Collection("UI")>
Public Class DialogTests
    Implements IDisposable

    Private ReadOnly m_strRoot As String = UseTempFolders()

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseMain()
    End Sub

    <Fact>
    Public Sub InvoiceDialogRefusesBadValuesThenSavesIntoBilling()
        Dim pMain As frmMain = MainWindow.Open()
        Dim nTab As Integer = -1
        Dim pAnswer As New DialogAnswer(DialogResult.OK, Nothing,
            Sub(f)
                Dim d As frmDlgFakturace = DirectCast(f, frmDlgFakturace)
                nTab = d.tabClient.SelectedTabIndex
                d.btnFSave.PerformClick()                        ' chybí číslo faktury
                d.txtFFaktura.Text = "2026/5" : d.txtFSmlouva.Text = "S-1" : d.txtFObjednavka.Text = "O-9"
                d.btnFSave.PerformClick()                        ' způsob úhrady nenastaven
                d.cbFUhrada.SelectedIndex = 2
                d.dtpFVystaveni.Text = "10.05.2026" : d.dtpFSplatnost.Text = "20.05.2026" : d.dtpFPlneni.Text = "15.05.2026"
                d.btnFSave.PerformClick()                        ' splatnost po plnění
                d.dtpFPlneni.Text = "25.05.2026"
                d.udFDPH.Value = 15
                d.udFSleva.Value = 10
                d.btnFSave.PerformClick()
                d.btnFOK.PerformClick()
            End Sub)
        Using pAnswer
            ClickItem(pMain, "btnEditFakturu")
        End Using
        Assert.Equal(2, nTab)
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
End Class
