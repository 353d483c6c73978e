Public Class frmDlgAbout

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        pLoadData()
    End Sub

    Private Sub pLoadData()
        lblProdukt.Text = "Aplikace " & My.Application.Info.Title & " " & String.Format("verze {0}", My.Application.Info.Version.ToString)
        lblCopyright.Text = My.Application.Info.Copyright
        lblDescription.Text = My.Application.Info.Description
        lblCompany.Text = My.Application.Info.CompanyName
    End Sub

    ''' <summary>
    ''' Enter and Esc also trigger this button, since it is both AcceptButton and CancelButton.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
