' Lets the user view and edit the licence details held on frmMain.AppUser. The constructor fills
' the text boxes from AppUser. OK checks the entries and writes them back only when they pass. A
' file button can fill the name, company and key boxes from an encrypted licence file. Only btnOK
' calls pSaveData, so closing the dialog any other way leaves AppUser unchanged.
Imports DevComponents.DotNetBar
Imports IRISTools_RAIS
Imports System.IO

Public Class frmDlgLicence

    Public Sub New()
        InitializeComponent()
        pLoadData()
    End Sub

    '----------------------------------

    Private Sub pLoadData()
        ' The company box is paired with AppUser.Address, both here and in pSaveData, so the two
        ' mappings must stay in step.
        With frmMain.AppUser
            txtName.Text = .Name
            txtCompany.Text = .Address
            txtPhone.Text = .Phone
            txtMail.Text = .Email
            txtKey.Text = .Key
        End With
    End Sub

    Private Sub pSaveData()
        With frmMain.AppUser
            .Name = txtName.Text
            .Address = txtCompany.Text
            .Phone = txtPhone.Text
            .Email = txtMail.Text
            .Key = txtKey.Text
        End With
    End Sub

    ''' <summary>
    ''' Name, company and key must all be non-empty, while phone and e-mail are never checked. Only
    ''' after those three pass is the key checked against name and company by
    ''' SharedMain.ValidateLicenceKey.
    ''' </summary>
    Private Function pValidate()
        If (String.IsNullOrEmpty(txtName.Text)) Then
            Return False
        End If

        If (String.IsNullOrEmpty(txtCompany.Text)) Then
            Return False
        End If

        If (String.IsNullOrEmpty(txtKey.Text)) Then
            Return False
        End If

        Return SharedMain.ValidateLicenceKey(txtName.Text, txtCompany.Text, txtKey.Text)
    End Function

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' On failure the dialog stays open with a message, and nothing is written to AppUser.
        If (pValidate()) Then
            pSaveData()
            ' Setting DialogResult lets the caller of ShowDialog see OK.
            DialogResult = DialogResult.OK
            Me.Close()
        Else
            MessageBoxEx.Show("<div><b>Chybné zadání dat !</b></div><div>Zadané údaje nejsou platné.</div>", "Chybička se vloudila...", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnFromFile_Click(sender As Object, e As EventArgs) Handles btnFromFile.Click
        Dim tmpDialog As New OpenFileDialog

        tmpDialog.Filter = "soubory licencí|*.lic"
        tmpDialog.FilterIndex = 0
        tmpDialog.InitialDirectory = SharedMain.CSTRING_APP_DATA_PATH
        tmpDialog.Multiselect = False
        tmpDialog.CheckFileExists = True
        tmpDialog.CheckPathExists = True
        tmpDialog.AutoUpgradeEnabled = True

        ' code reading licence from file.
        If (tmpDialog.ShowDialog(Me) = DialogResult.OK) Then
            ' Decrypted file text. A null or empty result skips all parsing and shows no message.
            Dim tmpFileStr As String = SharedMain.ReadFromCipherFile(tmpDialog.FileName, "IRIS_LIC_FILE_PASSWORD_SET")
            Dim tmpUser As String = ""
            Dim tmpCompany As String = ""
            Dim tmpKey As String = ""

            If (Not String.IsNullOrEmpty(tmpFileStr)) Then
                Dim wasActivated As Boolean = False
                Dim tmpStringReader As IO.StringReader = New IO.StringReader(tmpFileStr)

                ' The expected layout, one item per line, is :LICENCE:, :USER:, name, :COMPANY:,
                ' company, :KEY:, key, :ACTIVATED:. Any marker out of place stops the nesting and
                ' leaves wasActivated False, so the file is reported as damaged. For example, a
                ' file without the final :ACTIVATED: line still fills the user, company and key
                ' variables but is rejected.
                If (":LICENCE:".Equals(tmpStringReader.ReadLine())) Then
                    If (":USER:".Equals(tmpStringReader.ReadLine())) Then
                        tmpUser = tmpStringReader.ReadLine()
                        If (":COMPANY:".Equals(tmpStringReader.ReadLine())) Then
                            tmpCompany = tmpStringReader.ReadLine()
                            If (":KEY:".Equals(tmpStringReader.ReadLine())) Then
                                tmpKey = tmpStringReader.ReadLine()
                                If (":ACTIVATED:".Equals(tmpStringReader.ReadLine())) Then
                                    wasActivated = True
                                End If
                            End If
                        End If
                    End If
                End If
                tmpStringReader.Close()

                If (wasActivated) Then
                    ' A valid file only fills the boxes. The values reach AppUser only if OK is
                    ' then pressed and pValidate passes.
                    If (SharedMain.ValidateLicenceKey(tmpUser, tmpCompany, tmpKey)) Then
                        txtName.Text = tmpUser
                        txtCompany.Text = tmpCompany
                        txtKey.Text = tmpKey
                    Else
                        MessageBoxEx.Show("<div><b>Chyba čtení ze souboru !</b></div><div>Zadané údaje nejsou platné.</div>", "Chybička se vloudila...", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    MessageBoxEx.Show("<div><b>Chyba čtení ze souboru !</b></div><div>Soubor je poškozen a nelze jej správně načíst.</div>", "Chybička se vloudila...", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        End If
    End Sub


End Class
