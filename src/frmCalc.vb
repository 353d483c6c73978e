''' <summary>
''' Kalkulačka: číslice, čtyři operace, rovná se a smazání. Hlavní okno drží otevřenou jen jednu
''' (IsActiveCalc); při zavření kalkulačka příznak v hlavním okně uvolní.
''' </summary>
Public Class frmCalc
    Inherits DevComponents.DotNetBar.OfficeForm

    Friend WithEvents txtDisplay As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' m_pAccumulator holds the running result, and m_pOperation holds the operator still waiting
    ''' for its right operand. An empty m_pOperation means the next value simply replaces the
    ''' accumulator.
    ''' </summary>
    Private m_pAccumulator As Double
    Private m_pOperation As String = ""
    ''' <summary>
    ''' While True, the next digit or comma starts a new number instead of being appended to the
    ''' display.
    ''' </summary>
    Private m_pIsNewEntry As Boolean = True

    Public Sub New()
        Me.txtDisplay = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtDisplay.Location = New System.Drawing.Point(8, 8)
        Me.txtDisplay.ReadOnly = True
        Me.txtDisplay.Size = New System.Drawing.Size(216, 22)
        Me.txtDisplay.Text = "0"
        Me.txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Controls.Add(Me.txtDisplay)
        Dim sKeys As String() = {"7", "8", "9", "/", "4", "5", "6", "*", "1", "2", "3", "-", "0", ",", "=", "+", "C"}
        For nIndex As Integer = 0 To sKeys.Length - 1
            Dim pButton As New DevComponents.DotNetBar.ButtonX()
            pButton.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
            ' The keys fill a four-column grid row by row. For example, "6" at index 6 sits in
            ' column 6 Mod 4 = 2 (x = 116) and row 6 \ 4 = 1 (y = 68), and "C" at index 16 sits
            ' alone in a fifth row.
            pButton.Location = New System.Drawing.Point(8 + (nIndex Mod 4) * 54, 38 + (nIndex \ 4) * 30)
            pButton.Name = "btnKey" & nIndex
            pButton.Size = New System.Drawing.Size(50, 26)
            pButton.Text = sKeys(nIndex)
            ' PressKey receives the button's text, so a key's caption decides what it does.
            AddHandler pButton.Click, Sub(sender As Object, e As EventArgs) PressKey(DirectCast(sender, Control).Text)
            Me.Controls.Add(pButton)
        Next
        Me.ClientSize = New System.Drawing.Size(232, 194)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalc"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kalkulačka"
    End Sub

    ''' <summary>Zpracuje jedno tlačítko: číslici, čárku, operaci, = nebo C.</summary>
    Private Sub PressKey(ByVal sKey As String)
        Select Case sKey
            Case "C"
                m_pAccumulator = 0 : m_pOperation = "" : m_pIsNewEntry = True : txtDisplay.Text = "0"
            Case "+", "-", "*", "/", "="
                Dim dValue As Double = CDbl(txtDisplay.Text)
                ' The pending operator is applied only when the next operator or = arrives. For 5
                ' + 3 =, "+" stores 5, then "=" adds 3 and shows 8.
                Select Case m_pOperation
                    Case "+" : m_pAccumulator += dValue
                    Case "-" : m_pAccumulator -= dValue
                    Case "*" : m_pAccumulator *= dValue
                    ' Dividing by zero gives 0.
                    Case "/" : m_pAccumulator = If(dValue = 0, 0, m_pAccumulator / dValue)
                    Case Else : m_pAccumulator = dValue
                End Select
                txtDisplay.Text = m_pAccumulator.ToString()
                ' After =, no operator is pending, so the next operator starts from the shown
                ' result.
                m_pOperation = If(sKey = "=", "", sKey)
                m_pIsNewEntry = True
            Case Else
                ' A new number started with the comma key begins as "0,".
                If m_pIsNewEntry Then txtDisplay.Text = If(sKey = ",", "0", "")
                ' A second comma in the same number is ignored.
                If Not (sKey = "," AndAlso txtDisplay.Text.Contains(",")) Then txtDisplay.Text &= sKey
                m_pIsNewEntry = False
        End Select
    End Sub

    Private Sub frmCalc_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The flag is cleared only when the owner is a frmMain.
        Dim pMain As frmMain = TryCast(Me.Owner, frmMain)
        If pMain IsNot Nothing Then pMain.IsActiveCalc = False
    End Sub
End Class
