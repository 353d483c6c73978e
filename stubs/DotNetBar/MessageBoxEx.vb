' Stand-in for DevComponents.DotNetBar.MessageBoxEx (DotNetBar is not served by any registry):
' a plain Windows Forms message box; the <div>/<b> markup of the text becomes plain lines.
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar
    Public NotInheritable Class MessageBoxEx
        Private Sub New()
        End Sub

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons,
                                    ByVal icon As MessageBoxIcon,
                                    Optional ByVal defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            Return MessageBox.Show(PlainText(text), caption, buttons, icon, defaultButton)
        End Function

        ''' <summary>Markup to plain text: each div or br ends a line, other tags are dropped.</summary>
        Public Shared Function PlainText(ByVal text As String) As String
            If text Is Nothing Then Return ""
            Dim s As String = Regex.Replace(text, "</div>\s*<div>|<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase)
            Return Regex.Replace(s, "<[^>]+>", "").Trim()
        End Function
    End Class
End Namespace
