' Edits the invoice page of the billing dialog and handles the save and OK buttons of its three
' pages. Each save button runs its page's validation and writes data only when it passes. Invoice
' data goes into the shared frmMain.Revize.Faktura record and is marked as changed.
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Partial Public Class frmDlgFakturace
    Inherits DevComponents.DotNetBar.OfficeForm

#Region "Data - Faktura"

    Private Sub pSaveDataFaktura()
        With frmMain.Revize.Faktura
            .Cislo = txtFFaktura.Text
            .Smlouva = txtFSmlouva.Text
            .Objednavka = txtFObjednavka.Text
            ' CDate parses the picker text using the current culture; pClearFaktura fills these
            ' pickers in dd.MM.yyyy form.
            .Vystaveni = CDate(String.Format(dtpFVystaveni.Text, "dd.MM.yyyy"))
            .Splatnost = CDate(String.Format(dtpFSplatnost.Text, "dd.MM.yyyy"))
            .Plneni = CDate(String.Format(dtpFPlneni.Text, "dd.MM.yyyy"))
            .Sleva = udFSleva.Value
            .DPH = udFDPH.Value
            ' Payment type is stored as the combo index, so the order of the combo's items defines
            ' the stored values.
            .Uhrada = cbFUhrada.SelectedIndex
            .Text = txtFText.Text
            .Poznamka = txtFNote.Text
            .IsChanged = True
        End With
    End Sub

#End Region

#Region "Event - Faktura"

    Private Sub pClearFaktura(sender As System.Object, e As System.EventArgs) Handles btnFClear.Click

        'Faktura >> Vyčistím stránku
        txtFFaktura.Text = ""
        txtFSmlouva.Text = ""
        txtFObjednavka.Text = ""
        ' All three dates reset to today, for example 05.03.2024.
        dtpFVystaveni.Text = DateTime.Now.ToString("dd.MM.yyyy")
        dtpFSplatnost.Text = DateTime.Now.ToString("dd.MM.yyyy")
        dtpFPlneni.Text = DateTime.Now.ToString("dd.MM.yyyy")
        udFSleva.Value = 0
        udFDPH.Value = 0
        cbFUhrada.SelectedIndex = 0
        txtFText.Text = ""
        txtFNote.Text = ""
        txtFFaktura.Focus()

    End Sub

    ''' <summary>
    ''' OK closes the dialog from any page without saving, so unsaved edits are dropped.
    ''' </summary>
    Private Sub pCloseMe(sender As System.Object, e As System.EventArgs) Handles btnDOK.Click, btnOOK.Click, btnFOK.Click
        'Uzavření dialogu
        Me.Close()
    End Sub

    Private Sub btnDSave_Click(sender As System.Object, e As System.EventArgs) Handles btnDSave.Click
        If pValidateDodavatel() Then pSaveDataDodavatel()
    End Sub

    Private Sub btnOSave_Click(sender As System.Object, e As System.EventArgs) Handles btnOSave.Click
        If pValidateOdberatel() Then pSaveDataOdberatel()

    End Sub

    Private Sub btnFSave_Click(sender As System.Object, e As System.EventArgs) Handles btnFSave.Click
        If pValidateFaktura() Then pSaveDataFaktura()

    End Sub

    Private Sub udFSleva_ValueChanged(sender As System.Object, e As System.EventArgs) Handles udFSleva.ValueChanged
        ' While the dialog is hidden, discount changes are not copied to frmMain.
        If Me.Visible Then
            frmMain.udSleva.Value() = udFSleva.Value
        End If
    End Sub

#End Region

End Class
