Imports System.Globalization
Imports System.Threading

''' <summary>
''' While it lives, answers each modal dialog that opens on this thread: a message box gets Answer,
''' a file dialog gets File typed in and confirmed (Answer when File is Nothing), and a form of the
''' program is handed to OnDialog, which runs from the message loop and closes it. Keeps captions.
''' </summary>
Public NotInheritable Class DialogAnswer
    Implements IDisposable

    Private ReadOnly m_pTimer As New Windows.Forms.Timer With {.Interval = 40}
    Private ReadOnly m_pSeen As New HashSet(Of Form)
    Public ReadOnly Captions As New List(Of String)
    ''' <summary>Texty zobrazených hlášení (MessageBoxForm v Mono drží text v poli msgbox_text).</summary>
    Public ReadOnly Texts As New List(Of String)
    Public Property Answer As DialogResult
    Public Property File As String
    Public Property OnDialog As Action(Of Form)
    ''' <summary>Chyba z OnDialog: formulář se zavře a Dispose ji ohlásí, takže test skončí a neuvázne.</summary>
    Private m_pFailure As Exception

    Public Sub New(ByVal pAnswer As DialogResult, Optional ByVal sFile As String = Nothing, Optional ByVal pOnDialog As Action(Of Form) = Nothing)
        Answer = pAnswer : File = sFile : OnDialog = pOnDialog
        AddHandler m_pTimer.Tick, AddressOf pTick
        m_pTimer.Start()
    End Sub

    Private Sub pTick(sender As Object, e As EventArgs)
        For Each pForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not (pForm.Modal AndAlso pForm.Visible) Then Continue For
            Dim bNew As Boolean = m_pSeen.Add(pForm)
            If bNew Then
                Captions.Add(pForm.Text)
                Dim pText As Reflection.FieldInfo = pForm.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                If pText IsNot Nothing Then Texts.Add(CStr(pText.GetValue(pForm)))
            End If
            Dim pName As ComboBox = pForm.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
            If pForm.GetType().Assembly Is GetType(CenikRevizi.frmMain).Assembly AndAlso OnDialog IsNot Nothing Then
                If bNew Then pForm.BeginInvoke(New Action(Sub()
                                                              Try
                                                                  OnDialog.Invoke(pForm)
                                                              Catch ex As Exception
                                                                  m_pFailure = ex : pForm.Close()
                                                              End Try
                                                          End Sub))
            ElseIf File IsNot Nothing AndAlso pForm.GetType().Name = "DialogForm" AndAlso pName IsNot Nothing Then
                pName.Text = File
                pForm.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
            Else
                pForm.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_pTimer.Dispose()
        If m_pFailure IsNot Nothing Then Throw New InvalidOperationException("OnDialog", m_pFailure)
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

    ''' <summary>Prázdná revize s výchozím ceníkem (hlášení o chybějícím ceníku potvrdí).</summary>
    Public Function NewBilling() As CenikRevizi.CRevize
        Dim pRevize As New CenikRevizi.CRevize
        Using New DialogAnswer(DialogResult.OK)
            pRevize.CreateDefaultBlank()
        End Using
        Return pRevize
    End Function
End Module
