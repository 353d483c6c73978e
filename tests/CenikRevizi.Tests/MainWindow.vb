Imports System.Reflection
Imports CenikRevizi

''' <summary>Hlavní okno tak, jak je vytváří My.Application, a přístup k jeho prvkům.</summary>
Friend Module MainWindow
    ''' <summary>
    ''' Vytvoří a ukáže frmMain (výchozí instance My.Forms). S bLicensed test začíná za licenční
    ''' branou; jinak odpoví na dotaz režimu DEMO "Ne".
    ''' </summary>
    Public Function Open(Optional ByVal bLicensed As Boolean = False) As frmMain
        Dim pMain As frmMain
        Using New DialogAnswer(DialogResult.OK)
            pMain = CenikRevizi.My.MyProject.Forms.frmMain
        End Using
        If bLicensed Then SetMember(pMain, "m_pIsAppFull", True)
        Using New DialogAnswer(DialogResult.No)
            pMain.Show()
            Pump()
        End Using
        Return pMain
    End Function

    Public Sub CloseMain()
        CenikRevizi.My.MyProject.Forms.frmMain = Nothing
    End Sub

    Public Sub Pump()
        For i As Integer = 1 To 15
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Next
    End Sub

    Private Const CFLAGS As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>Pole nebo vlastnost objektu podle jména (i soukromé).</summary>
    Public Function GetMember(ByVal pObject As Object, ByVal sName As String) As Object
        Dim pType As Type = pObject.GetType()
        Do While pType IsNot Nothing
            Dim pProperty As PropertyInfo = pType.GetProperty(sName, CFLAGS Or BindingFlags.DeclaredOnly)
            If pProperty IsNot Nothing Then Return pProperty.GetValue(pObject)
            Dim pField As FieldInfo = pType.GetField(sName, CFLAGS Or BindingFlags.DeclaredOnly)
            If pField IsNot Nothing Then Return pField.GetValue(pObject)
            pType = pType.BaseType
        Loop
        Throw New MissingMemberException(sName)
    End Function

    Public Sub SetMember(ByVal pObject As Object, ByVal sName As String, ByVal pValue As Object)
        Dim pField As FieldInfo = pObject.GetType().GetField(sName, CFLAGS)
        pField.SetValue(pObject, pValue)
    End Sub

    ''' <summary>Soukromá metoda objektu, zavolaná jako obsluha události.</summary>
    Public Function Invoke(ByVal pObject As Object, ByVal sName As String, ParamArray pArgs As Object()) As Object
        Return pObject.GetType().GetMethod(sName, CFLAGS).Invoke(pObject, pArgs)
    End Function

    ''' <summary>Zapíše do buňky text, jak by ho napsal uživatel, a ukončí úpravu.</summary>
    Public Sub TypeIntoCell(ByVal pGrid As DataGridView, ByVal nColumn As Integer, ByVal nRow As Integer, ByVal sText As String)
        pGrid.Focus()
        pGrid.CurrentCell = pGrid(nColumn, nRow)
        pGrid.BeginEdit(True)
        pGrid.EditingControl.Text = sText
        pGrid.EndEdit()
        Pump()
    End Sub

    ''' <summary>Klik na tlačítko pásu karet (Click a jeho příkaz).</summary>
    Public Sub ClickItem(ByVal pMain As Object, ByVal sButton As String)
        DirectCast(GetMember(pMain, sButton), DevComponents.DotNetBar.BaseItem).RaiseClick()
        Pump()
    End Sub
End Module

''' <summary>Základ testů hlavního okna: vlastní dočasné složky, po testu okno zavře.</summary>
<Collection("UI")>
Public MustInherit Class MainWindowTest
    Implements IDisposable

    Protected ReadOnly m_strRoot As String = UseTempFolders()

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseMain()
    End Sub
End Class
