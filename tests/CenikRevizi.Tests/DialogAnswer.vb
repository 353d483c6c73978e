Imports System.Globalization
Imports System.Threading

''' <summary>
''' While it lives, answers each modal dialog (message box, form) that opens on this thread with the
''' given result, types sFile into a file dialog and confirms it, and keeps the dialogs' captions.
''' </summary>
Public NotInheritable Class DialogAnswer
    Implements IDisposable

    Private ReadOnly m_pTimer As New Windows.Forms.Timer With {.Interval = 40}
    Private ReadOnly m_pAnswer As DialogResult
    Private ReadOnly m_sFile As String
    Private ReadOnly m_pSeen As New HashSet(Of Form)
    Public ReadOnly Captions As New List(Of String)

    Public Sub New(ByVal pAnswer As DialogResult, Optional ByVal sFile As String = Nothing)
        m_pAnswer = pAnswer
        m_sFile = sFile
        AddHandler m_pTimer.Tick, AddressOf pTick
        m_pTimer.Start()
    End Sub

    Private Sub pTick(sender As Object, e As EventArgs)
        For Each pForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If pForm.Modal AndAlso pForm.Visible Then
                If m_pSeen.Add(pForm) Then Captions.Add(pForm.Text)
                Dim pName As ComboBox = pForm.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If m_sFile IsNot Nothing AndAlso pForm.GetType().Name = "DialogForm" AndAlso pName IsNot Nothing Then
                    pName.Text = m_sFile
                    pForm.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                Else
                    pForm.DialogResult = m_pAnswer
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_pTimer.Dispose()
    End Sub
End Class

''' <summary>Společné nastavení testů: česká kultura a složky Data a User v dočasné složce.</summary>
Public Module TestSetup
    Public Function UseTempFolders() As String
        Thread.CurrentThread.CurrentCulture = New CultureInfo("cs-CZ")
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("cs-CZ")
        Dim strRoot As String = Path.Combine(Path.GetTempPath(), "cenik-test-" & Guid.NewGuid().ToString("N"))
        CenikRevizi.SharedMain.CSTRING_APP_DATA_PATH = Path.Combine(strRoot, "Data")
        CenikRevizi.SharedMain.CSTRING_APP_USER_PATH = Path.Combine(strRoot, "User")
        Directory.CreateDirectory(CenikRevizi.SharedMain.CSTRING_APP_USER_PATH)
        Return strRoot
    End Function
End Module
