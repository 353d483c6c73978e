' A dialog for the supplier (Dodavatel), customer (Odberatel) and invoice (Faktura) data of the
' record held in frmMain.Revize, which is the only state it shares with the rest of the program.
' The constructor copies that record into the controls. Each section has a load step, a validate
' step and a clear button, and the supplier and customer sections also write the controls back.
' Each validate function stops at the first failing rule: it shows a message through
' MsgBoxErrEntryValue, moves focus to the offending control and returns False. Otherwise it
' returns True. Dates travel between record and controls as dd.MM.yyyy text and come back through
' CDate, so validation has to pass before saving.
Partial Public Class frmDlgFakturace
    Inherits DevComponents.DotNetBar.OfficeForm

    Public WithEvents tabClient As DevComponents.DotNetBar.SuperTabControl

#Region "New"
    Public Sub New()
        ' Inicializace komponenty
        InitializeComponent()
        ' naplní data 
        pLoadDataDodavatel()
        ' InitializeComponent must run first, because these loaders write straight into the
        ' designer-created controls. If frmMain.Revize is Nothing, each loader returns and the
        ' controls keep their designer defaults.
        pLoadDataOdberatel()
        pLoadDataFaktura()
    End Sub
#End Region

#Region "Dodavatel"
    ''' <summary>
    ''' Načte data vložená uživatelem
    ''' </summary>
    Private Sub pLoadDataDodavatel()
        If IsNothing(frmMain.Revize) Then Return
        With frmMain.Revize.Dodavatel
            Me.txtDName.Text = .Name
            Me.txtDAddress.Text = .Address
            Me.txtDICO.Text = .ICO
            Me.txtDDIC.Text = .DIC
            Me.txtDPhone.Text = .Phone
            Me.txtDMail.Text = .Email
            Me.txtDEvidence.Text = .Evidence
            Me.txtDBanka.Text = .Banka
            Me.txtDSymbolConst.Text = .SymbolConst
            Me.txtDSymbolSpecial.Text = .SymbolSpecial
        End With
    End Sub
    ''' <summary>
    ''' Name and address are required, while the e-mail may be left empty. A non-empty e-mail only
    ''' needs to contain both "@" and "." somewhere: "a@b" is rejected and "a.b@c" passes.
    ''' </summary>
    Private Function pValidateDodavatel()
        If String.IsNullOrEmpty(txtDName.Text) Then
            MsgBoxErrEntryValue(CERROR_DODAVATEL_NAME & CERROR_VALUE_BLANK)
            txtDName.Focus() : Return False
        End If
        If String.IsNullOrEmpty(txtDAddress.Text) Then
            MsgBoxErrEntryValue(CERROR_DODAVATEL_COMPANY & CERROR_VALUE_BLANK)
            txtDAddress.Focus() : Return False
        End If
        If Not String.IsNullOrEmpty(txtDMail.Text) Then
            ' Both Contains calls run because Or does not short-circuit, which is harmless here
            ' since neither call has side effects.
            If Not txtDMail.Text.Contains("@") Or Not txtDMail.Text.Contains(".") Then
                MsgBoxErrEntryValue(CERROR_MAIL & CERROR_VALUE_FORMAT)
                txtDMail.Focus() : Return False
            End If
        End If
        Return True
    End Function
    Private Sub pSaveDataDodavatel()
        With frmMain.Revize.Dodavatel
            .Name = Me.txtDName.Text
            .Address = Me.txtDAddress.Text
            .ICO = Me.txtDICO.Text
            .DIC = Me.txtDDIC.Text
            .Phone = Me.txtDPhone.Text
            .Email = Me.txtDMail.Text
            .Evidence = Me.txtDEvidence.Text
            .Banka = Me.txtDBanka.Text
            .SymbolConst = Me.txtDSymbolConst.Text
            .SymbolSpecial = Me.txtDSymbolSpecial.Text
            ' The flag is set on every save, even when no field value actually differs from what
            ' was loaded.
            .IsChanged = True
        End With
    End Sub
    ''' <summary>
    ''' Provede vyprázdněný formuláře a naplní form výchozími hodnotami
    ''' </summary>
    Private Sub pClearDodavatel(sender As Object, e As EventArgs) Handles btnDClear.Click
        Me.txtDName.Text = ""
        Me.txtDAddress.Text = ""
        Me.txtDICO.Text = ""
        Me.txtDDIC.Text = ""
        Me.txtDPhone.Text = ""
        Me.txtDMail.Text = ""
        Me.txtDEvidence.Text = ""
        Me.txtDBanka.Text = ""
        Me.txtDSymbolConst.Text = ""
        Me.txtDSymbolSpecial.Text = ""
        ' Clearing only empties the controls; the record in frmMain.Revize stays untouched until a
        ' save writes the empty values back.
        txtDName.Focus()
    End Sub
#End Region

#Region "Odberatel"
    ''' <summary>
    ''' Načte data vložená uživatelem
    ''' </summary>
    Private Sub pLoadDataOdberatel()
        If IsNothing(frmMain.Revize) Then Return
        With frmMain.Revize.Odberatel
            Me.txtOName.Text = .Name
            Me.txtOAddress.Text = .Address
            Me.txtOICO.Text = .ICO
            Me.txtODIC.Text = .DIC
            Me.txtOPhone.Text = .Phone
            Me.txtOMail.Text = .Email
            Me.btnODPH.Checked = .IsPlatceDPH
            Me.txtOObjekt.Text = .Objekt
            ' The period bounds are shown as day.month.year text, so the fifth of March becomes
            ' "05.03." followed by the four-digit year.
            Me.dtpOOD.Text = .ObdobiOd.ToString("dd.MM.yyyy")
            Me.dtpODO.Text = .ObdobiDo.ToString("dd.MM.yyyy")

        End With
        txtOName.Focus()
    End Sub
    ''' <summary>
    ''' The rules are: name, address and object are required, the e-mail is checked as in the
    ''' supplier section, both period dates must parse, and the start must not be later than the
    ''' end.
    ''' </summary>
    Private Function pValidateOdberatel()
        Dim OD As String = String.Format(dtpOOD.Text, "dd.MM.yyyy")
        Dim [DO] As String = String.Format(dtpODO.Text, "dd.MM.yyyy")
        If String.IsNullOrEmpty(txtOName.Text) Then
            MsgBoxErrEntryValue(CERROR_ODBERATEL_NAME & CERROR_VALUE_BLANK)
            txtOName.Focus() : Return False
        End If
        If String.IsNullOrEmpty(txtOAddress.Text) Then
            MsgBoxErrEntryValue(CERROR_ODBERATEL_COMPANY & CERROR_VALUE_BLANK)
            txtOAddress.Focus() : Return False
        End If
        If Not String.IsNullOrEmpty(txtOMail.Text) Then
            If Not txtOMail.Text.Contains("@") Or Not txtOMail.Text.Contains(".") Then
                MsgBoxErrEntryValue(CERROR_MAIL & CERROR_VALUE_FORMAT)
                txtOMail.Focus() : Return False
            End If
        End If
        If String.IsNullOrEmpty(txtOObjekt.Text) Then
            MsgBoxErrEntryValue(CERROR_ODBERATEL_OBJECT & CERROR_VALUE_BLANK)
            txtOObjekt.Focus() : Return False
        End If
        ' The IsDate check protects the CDate comparison below, which would throw on text that is
        ' not a date. How the text parses depends on the current culture, the same way as for
        ' CDate.
        If String.IsNullOrEmpty(OD) Or Not IsDate(OD) Then
            MsgBoxErrEntryValue(CERROR_ODBERATEL_DATE_OD & CERROR_VALUE_BLANK & CERROR_VALUE_FORMAT)
            dtpOOD.Focus() : Return False
        End If
        If String.IsNullOrEmpty([DO]) Or Not IsDate([DO]) Then
            MsgBoxErrEntryValue(CERROR_ODBERATEL_DATE_DO & CERROR_VALUE_BLANK & CERROR_VALUE_FORMAT)
            dtpODO.Focus() : Return False
        End If
        ' Equal dates pass, so a one-day period is accepted.
        If CDate(OD) > CDate([DO]) Then
            MsgBoxErrEntryValue(CERROR_ODBERATEL_DATE_OD & CERROR_ODBERATEL_DATE_OD_1)
            dtpOOD.Focus() : Return False
        End If
        Return True
    End Function
    Private Sub pSaveDataOdberatel()
        With frmMain.Revize.Odberatel
            .Name = Me.txtOName.Text
            .Address = Me.txtOAddress.Text
            .ICO = Me.txtOICO.Text
            .DIC = Me.txtODIC.Text
            .Phone = Me.txtOPhone.Text
            .Email = Me.txtOMail.Text
            .Objekt = Me.txtOObjekt.Text
            .IsPlatceDPH = btnODPH.Checked
            ' CDate throws on text it cannot parse, so pValidateOdberatel must have returned True
            ' before this runs.
            .ObdobiOd = CDate(String.Format(dtpOOD.Text, "dd.MM.yyyy"))
            .ObdobiDo = CDate(String.Format(dtpODO.Text, "dd.MM.yyyy"))
            .IsChanged = True
        End With
    End Sub
    ''' <summary>
    ''' Provede vyprázdněný formuláře a naplní form výchozími hodnotami
    ''' </summary>
    Private Sub pClearOdberatel(sender As Object, e As EventArgs) Handles btnOClear.Click
        Me.txtOName.Text = ""
        Me.txtOAddress.Text = ""
        Me.txtOICO.Text = ""
        Me.txtODIC.Text = ""
        Me.txtOPhone.Text = ""
        Me.txtOMail.Text = ""
        Me.btnODPH.Checked = False
        Me.txtOObjekt.Text = ""
        ' Both bounds are reset to today, so a freshly cleared period is a single day and passes
        ' the start-not-after-end rule.
        Me.dtpOOD.Text = Date.Now.ToString("dd.MM.yyyy")
        Me.dtpODO.Text = Date.Now.ToString("dd.MM.yyyy")
        ' Focus goes to the end-of-period picker here, while the load step focuses the name box.
        dtpODO.Focus()
    End Sub
#End Region

#Region "Faktura"
    ''' <summary>
    ''' Načte data vložená uživatelem
    ''' </summary>
    Private Sub pLoadDataFaktura()
        If IsNothing(frmMain.Revize) Then Return
        With frmMain.Revize.Faktura
            Me.txtFFaktura.Text = .Cislo
            Me.txtFSmlouva.Text = .Smlouva
            Me.txtFObjednavka.Text = .Objednavka
            Me.dtpFVystaveni.Text = .Vystaveni.ToString("dd.MM.yyyy")
            Me.dtpFSplatnost.Text = .Splatnost.ToString("dd.MM.yyyy")
            Me.dtpFPlneni.Text = .Plneni.ToString("dd.MM.yyyy")
            Me.udFSleva.Value = .Sleva
            Me.udFDPH.Value = .DPH
            ' The stored payment method is used directly as the list index, so the record and the
            ' combo list must stay in the same order.
            Me.cbFUhrada.SelectedIndex = .Uhrada
            Me.txtFText.Text = .Text
            Me.txtFNote.Text = .Poznamka
        End With
    End Sub
    ''' <summary>
    ''' The invoice number, contract and order are required, and all three dates must parse. Index 0
    ''' of the payment list is rejected as a choice. Together the date rules require issue ≤ due and
    ''' issue ≤ performance, and also due ≤ performance.
    ''' </summary>
    Private Function pValidateFaktura()
        Dim VYS As String = String.Format(dtpFVystaveni.Text, "dd.MM.yyyy")
        Dim SPLA As String = String.Format(dtpFSplatnost.Text, "dd.MM.yyyy")
        Dim PLNE As String = String.Format(dtpFPlneni.Text, "dd.MM.yyyy")
        If String.IsNullOrEmpty(txtFFaktura.Text) Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_NUMBER & CERROR_VALUE_BLANK)
            txtFFaktura.Focus() : Return False
        End If
        If String.IsNullOrEmpty(txtFSmlouva.Text) Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_SMLOUVA & CERROR_VALUE_BLANK)
            txtFSmlouva.Focus() : Return False
        End If
        If String.IsNullOrEmpty(txtFObjednavka.Text) Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_OBJEDNAVKA & CERROR_VALUE_BLANK)
            txtFObjednavka.Focus() : Return False
        End If
        If String.IsNullOrEmpty(VYS) Or Not IsDate(VYS) Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_DATE_VYSTAVENI & CERROR_VALUE_BLANK & CERROR_VALUE_FORMAT)
            dtpFVystaveni.Focus() : Return False
        End If
        If String.IsNullOrEmpty(SPLA) Or Not IsDate(SPLA) Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_DATE_SPLATNOST & CERROR_VALUE_BLANK & CERROR_VALUE_FORMAT)
            dtpFSplatnost.Focus() : Return False
        End If
        If String.IsNullOrEmpty(PLNE) Or Not IsDate(PLNE) Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_DATE_PLNENI & CERROR_VALUE_BLANK & CERROR_VALUE_FORMAT)
            dtpFPlneni.Focus() : Return False
        End If
        ' Index 0 counts as no choice, so a record whose payment value is 0 always fails here
        ' until the user picks another entry.
        If cbFUhrada.SelectedIndex = 0 Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_URADA & CERROR_VALUE_FORMAT)
            cbFUhrada.Focus() : Return False
        End If
        ' The date-order checks come after every date has passed IsDate, so the CDate calls cannot
        ' fail.
        If CDate(VYS) > CDate(SPLA) Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_DATE_VYSTAVENI & CERROR_FAKTURA_DATE_VYSTAVENI_1)
            dtpFVystaveni.Focus() : Return False
        End If
        If CDate(VYS) > CDate(PLNE) Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_DATE_VYSTAVENI & CERROR_FAKTURA_DATE_VYSTAVENI_2)
            dtpFVystaveni.Focus() : Return False
        End If
        ' Worked case: issue 01.03, due 15.03 and performance 10.03 pass the two issue checks but
        ' stop here, because the due date falls after the performance date.
        If CDate(SPLA) > CDate(PLNE) Then
            MsgBoxErrEntryValue(CERROR_FAKTURA_DATE_SPLATNOST & CERROR_FAKTURA_DATE_SPLATNOST_1)
            dtpFSplatnost.Focus() : Return False
        End If
        Return True
    End Function
#End Region

End Class
