' Sets up the main form when it is constructed. It forces Czech culture on the UI thread, reads
' licence data and the saved theme from the registry, and gives each data grid a fixed number of
' empty rows. It then builds a blank revision, loads it into the grids and selects the revision
' ribbon tab. pInitialize runs once from the constructor after InitializeComponent, and its order
' matters: the user object must exist before licence values are read into it. The Revize and
' AppUser properties expose the revision and user objects built here.
Imports System.Globalization
Imports System.Threading
Imports DevComponents.Editors
Imports DevComponents.DotNetBar
Imports Microsoft.Win32
Imports DevComponents.DotNetBar.Controls


Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.RibbonForm

#Region " Enums "
#End Region

#Region " Constants "
#End Region

#Region " Structures "
#End Region

#Region " Members "
    ''' <summary>
    ''' Stays False unless pGetAppLicInfo finds a complete name, company and key in the registry and
    ''' ValidateLicenceKey accepts them.
    ''' </summary>
    Private m_pIsAppFull As Boolean = False
    Private m_pFirstActivate As Boolean = True
    ''' <summary>
    ''' Set to True only at the end of pCreateRevizeDefaultBlank, just before pUpdateUI runs.
    ''' </summary>
    Private m_pEnableCalculateWorks As Boolean = False
    Private m_pRevizeFileName As String = ""
    Private m_pCenikFileName As String = ""
    Private m_pIsActiveCalc As Boolean = False
    Private m_pIsZoomEnable As Boolean = False

#End Region

#Region " Events "
    Private WithEvents btnZ22_97 As ButtonItem
    Private WithEvents btnZ102_01 As ButtonItem
    Private WithEvents btnZ174_68 As ButtonItem
    Private WithEvents btnZ251_05 As ButtonItem
    Private WithEvents btnZ505_90 As ButtonItem
    Private WithEvents btnV48_82 As ButtonItem
    Private WithEvents btnV268_11 As ButtonItem
    Private WithEvents btnV499_06 As ButtonItem
    Private WithEvents btnN101_05 As ButtonItem
    Private WithEvents btnN17_03 As ButtonItem
    Private WithEvents btnN176_08 As ButtonItem
    Private WithEvents btnN378_01 As ButtonItem
    Private WithEvents btnN495_01 As ButtonItem
    Private WithEvents btnN591_06 As ButtonItem
    Private WithEvents btnN616_06 As ButtonItem
    Private WithEvents btnZ458_00 As ButtonItem
    Private WithEvents btnN201_10 As ButtonItem
    Public WithEvents udSleva As IntegerInput
    Private WithEvents ribbonBarAbout As RibbonBar
    Private WithEvents btnKeymap As ButtonItem
    Private WithEvents btnAbout As ButtonItem
    Private WithEvents ribbonBarLicence As RibbonBar
    Private WithEvents btnLicenceUser As ButtonItem
    Private WithEvents btnLicenceEula As ButtonItem
#End Region


#Region " Methods "
    Private Sub pInitialize()
        ' With cs-CZ as the thread culture, numbers such as prices and counts are formatted and
        ' parsed with Czech rules, for example a comma as the decimal separator.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("cs-CZ")
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("cs-CZ")
        Me.Text = CSTRING_APP_TITLE
        ' The user object is created only when none exists yet, so pGetAppLicInfo always has an
        ' object to fill.
        If IsNothing(m_pAppUser) Then m_pAppUser = New CUzivatel

        pGetAppLicInfo()
        ' Grid rows are added before the blank revision is created and loaded into the grids.
        pCreateDataRows()
        pCreateRevizeDefaultBlank()
        pLoadWebAddress()
        pLoadUserSettings()

        ribbonTabRevize.Select()
    End Sub

    Public Sub New()
        InitializeComponent()
        pInitialize()
    End Sub

    Public ReadOnly Property Revize As CRevize
        Get
            Return m_pRevize
        End Get
    End Property

    Public ReadOnly Property AppUser As CUzivatel
        Get
            Return m_pAppUser
        End Get
    End Property

    ''' <summary>
    ''' Does nothing unless the revision has a price list and the target is a DataGridViewX. The
    ''' target is typed Object, so the cell accesses are late-bound. The columns are 0 ID, 1 name, 2
    ''' unit text, 3 count, 4 unit price and 5 total. With bWithCount True the entry's count is
    ''' shown in column 3. With False the count typed in column 3 is written back into the entry
    ''' instead. The total is written last, after the count has been set either way.
    ''' </summary>
    Private Sub pFillDataRow(ByRef oTarget As Object, ByVal nRow As Integer, ByVal nIndex As Integer, Optional ByVal bWithCount As Boolean = True)
        If Not m_pRevize.Cenik Is Nothing AndAlso TypeOf (oTarget) Is DataGridViewX Then
            With m_pRevize.Cenik(nIndex)
                oTarget.Rows(nRow).Cells(0).Value = .nID.ToString
                oTarget.Rows(nRow).Cells(1).Value = .Name
                oTarget.Rows(nRow).Cells(2).Value = CWork.JednotkaToString(.Jednotka)
                oTarget.Rows(nRow).Cells(4).Value = .Cena
                If bWithCount Then
                    oTarget.Rows(nRow).Cells(3).Value = .Pocet
                Else
                    .Pocet = oTarget.Rows(nRow).Cells(3).Value
                End If
                oTarget.Rows(nRow).Cells(5).Value = .Celkem
            End With
        End If
    End Sub

    ''' <summary>
    ''' Each loop adds one row per pass to every grid it lists, so a grid's row count equals its
    ''' loop's upper bound. For example, data_1 gets 7 rows and data_6_1 gets 16. Nothing clears the
    ''' grids first, so a second call would add more rows.
    ''' </summary>
    Private Sub pCreateDataRows()
        For i As Integer = 1 To 2
            'clanek 2
            data_2.Rows.Add()
            'clanek 4_4
            data_4_4.Rows.Add()
        Next

        For i As Integer = 1 To 3
            'clanek 3_1
            data_3_1.Rows.Add()
            'clanek 3_2
            data_3_2.Rows.Add()
            'clanek 3_3
            data_3_3.Rows.Add()
            'clanek 3_4
            data_3_4.Rows.Add()
            'clanek 3_5
            data_3_5.Rows.Add()
            'clanek 4_3
            data_4_3.Rows.Add()
            'clanek 4_5
            data_4_5.Rows.Add()
            'clanek 4_6
            data_4_6.Rows.Add()
            'clanek 5
            data_5.Rows.Add()
            'clanek 8
            data_8.Rows.Add()
        Next

        For i As Integer = 1 To 4
            'clanek 4_2
            data_4_2.Rows.Add()
            'clanek 4_7
            data_4_7.Rows.Add()
            'clanek 4_8
            data_4_8.Rows.Add()
            'clanek 4_9
            data_4_9.Rows.Add()
            'clanek 4_10
            data_4_10.Rows.Add()
        Next

        For i As Integer = 1 To 6
            'clanek 4_1
            data_4_1.Rows.Add()
        Next

        For i As Integer = 1 To 7
            'clanek 1
            data_1.Rows.Add()
        Next

        For i As Integer = 1 To 10
            'clanek 6_2
            data_6_2.Rows.Add()
            'clanek 7_1
            data_7_1.Rows.Add()
            'clanek 7_2
            data_7_2.Rows.Add()
        Next

        For i As Integer = 1 To 16
            'clanek 6_1
            data_6_1.Rows.Add()
        Next
    End Sub


    Private Sub pLoadWebAddress()

        ' The list is cleared before it is filled, so repeated calls do not duplicate the
        ' addresses.
        With cbBrowserAdress
            .Items.Clear()
            .Items.Add("http://www.galrivex.com/")
            .Items.Add("http://www.vubp.cz/")
            .Items.Add("http://www.suip.cz/")
            .Items.Add("http://www.ticr.eu/")
            .Items.Add("http://www.google.cz/")
            .Items.Add("http://www.seznam.cz/")
            .Items.Add("http://www.centrum.cz/")
        End With
    End Sub

    Private Sub pGetAppLicInfo()
        ' The key is opened read-only from the machine-wide hive. If it is missing, pKey is
        ' Nothing, nothing is loaded and the full-licence flag stays False.
        Dim pKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\GALVAVIO s.r.o.\Revizní ceník 2016")

        If Not pKey Is Nothing Then
            With m_pAppUser
                Try

                    ' A missing value returns the "" default, so ToString is never called on
                    ' Nothing.
                    .Name = pKey.GetValue("User", "").ToString
                    .Address = pKey.GetValue("Company", "").ToString
                    .Key = pKey.GetValue("Key", "").ToString
                    .Phone = pKey.GetValue("Phone", "").ToString
                    .Email = pKey.GetValue("Email", "").ToString

                    ' Phone and email are loaded but are not required for validation.
                    If Not String.IsNullOrEmpty(.Name) AndAlso _
                            Not String.IsNullOrEmpty(.Address) AndAlso _
                            Not String.IsNullOrEmpty(.Key) Then
                        m_pIsAppFull = ValidateLicenceKey(.Name, .Address, .Key)
                    End If

                Finally : pKey.Close()

                End Try
            End With
        End If
    End Sub

    Private Sub pLoadUserSettings()
        ' The theme is a per-user setting, so it is read from the current user's hive, unlike the
        ' licence.
        Dim pKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\GALVAVIO s.r.o.\Revizní ceník 2016")
        Dim sTheme As String

        If Not pKey Is Nothing Then
            Try
                sTheme = pKey.GetValue(CSTRING_REGISTRY_THEME_VALUE, "").ToString

                ' load theme setting
                If sTheme <> "" AndAlso Not sTheme Is Nothing Then
                    ' Enum.Parse throws if the stored name is not an eStyle member. The exception
                    ' propagates after Finally closes the key.
                    styleManager.ManagerStyle = [Enum].Parse(GetType(eStyle), sTheme)

                    ' Ticks the first scheme menu item whose CommandParameter equals the stored
                    ' theme name. Sub-items that are not ButtonItem are skipped.
                    For i As Integer = 0 To btnScheme.SubItems.Count - 1
                        Dim pMenuItem As ButtonItem = TryCast(btnScheme.SubItems(i), ButtonItem)

                        If Not pMenuItem Is Nothing AndAlso _
                                pMenuItem.CommandParameter.Equals(sTheme) Then
                            pMenuItem.Checked = True
                            Exit For
                        End If
                    Next

                End If
            Finally : pKey.Close()
            End Try
        End If
    End Sub

    Private Sub pCreateRevizeDefaultBlank()
        ' An existing revision is reused, and only its contents are reset by CreateDefaultBlank.
        If IsNothing(m_pRevize) Then m_pRevize = New CRevize(CREVIZE_FILE_NEW_NAME_STRING)
        m_pRevizeFileName = m_pRevize.Name

        m_pRevize.CreateDefaultBlank()
        Call pLoadDataToRows(True)

        tabItemRevize.Text = CSTRING_REVIZE_TAB_NAME & m_pRevize.Name
        ribbonMain.TitleText = CSTRING_APP_TITLE & " - [ " & m_pRevize.Cenik.Name & " ]"

        ' The flag is set before pUpdateUI so that the update runs with it already True.
        m_pEnableCalculateWorks = True
        Call pUpdateUI(Me, Nothing)
    End Sub


#End Region

End Class
