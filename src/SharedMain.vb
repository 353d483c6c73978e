Imports System.Windows.Forms
Imports DevComponents.DotNetBar

Module SharedMain
#Region "Licence"
    ''' <summary>
    ''' Key text handed to C3DES in ValidateLicenceKey, so every licence key is checked against
    ''' output produced with this exact text; changing it changes which keys pass.
    ''' </summary>
    Public Const CSTRING_PASSWORD_LICENCE As String = "LICENCE_PASSWORD_PLACEHOLDER"
    Public Const CERROR_LICENCE_VALUE As String = "<div><b>Chybné zadání dat !</b></div>"
    Public Const CERROR_LICENCE_KEY As String = "<div>Zadané údaje nejsou platné.</div>"
    ''' <summary>
    ''' MsgBoxErrAppDemo joins this with CERROR_APP_DEMO_MODE_1, so the bold headline comes first
    ''' and the question follows as separate div blocks.
    ''' </summary>
    Public Const CERROR_APP_DEMO_MODE As String = "<div><b>Aplikace je v režimu DEMO.</b></div>"
    Public Const CERROR_APP_DEMO_MODE_1 As String = "<div>Vaše možnosti jsou bohužel omezeny.</div><div>Přejete si nastavit licenční informace ?</div>"
#End Region
#Region "Konfigurační soubor"
    ''' <summary>
    ''' Section markers for the configuration file; CSTRING_LICENCE_USER and CSTRING_LICENCE_COMPANY
    ''' are also reused by ValidateLicenceKey to build the text that gets encrypted.
    ''' </summary>
    Public Const CSTRING_LICENCE_START As String = ":LICENCE:"
    Public Const CSTRING_LICENCE_USER As String = ":USER:"
    Public Const CSTRING_LICENCE_COMPANY As String = ":COMPANY:"
    Public Const CSTRING_LICENCE_KEY As String = ":KEY:"
    Public Const CSTRING_LICENCE_ACTIVATED As String = ":ACTIVATED:"
#End Region
    ''' <summary>
    ''' Public fields rather than constants, because Application.StartupPath is only known at run
    ''' time; they are evaluated when the module is first used.
    ''' </summary>
    Public CSTRING_APP_DATA_PATH As String = Application.StartupPath & "\Data"
    ''' <summary>
    ''' Both dialog helpers below use this folder as their InitialDirectory.
    ''' </summary>
    Public CSTRING_APP_USER_PATH As String = Application.StartupPath & "\User"
    Public CSTRING_APP_TITLE As String = "Fakturační ceník elektrorevizí"

#Region "MSGBOXY"
    ''' <summary>
    ''' MsgBoxDeleteValue and MsgBoxDeleteItem use this title; MsgBoxDeleteValue also appends
    ''' CSTRING_FILE_PROMT_NO_BACK to the caller's text.
    ''' </summary>
    Public Const CSTRING_FILE_PROMT_TITLE_DELETE As String = "Opatrně s rozmyslem..."
    Public Const CSTRING_FILE_PROMT_DELETE As String = "<div>Opravdu chcete soubor smazat ?</div>"
    Public Const CSTRING_FILE_PROMT_NO_BACK As String = "<div>Operaci už nebude možno vrátit zpět !</div>"
    Public Const CSTRING_FILE_NO_SAVED As String = "neuložený"

    Public Const CSTRING_FILE_PROMT_TITLE_SAVED As String = "Nenápadná otázka..."
    ''' <summary>
    ''' Default prompt of MsgBoxSavedFile, which always appends CSTRING_FILE_PROMT_SAVED_1 after
    ''' whatever prompt is passed.
    ''' </summary>
    Public Const CSTRING_FILE_PROMT_SAVED As String = "<div><b>Neuložili jste si svou práci !</b></div>"
    Public Const CSTRING_FILE_PROMT_SAVED_1 As String = "<div>Chcete si své vynaložené úsilí uložit ? </div>"

    Public Const CSTRING_FILE_SAVE_CHANGES_TITLE As String = "Uložení změn..."

    Public Const CREVIZE_FILE_DEFAULT_CREATED_INFO As String = "<div>Bude vytvořen soubor nový s implicitním nastavením .</div>"
    ''' <summary>
    ''' Name shown for a report that has not been saved yet; CERROR_REVIZE_FILE_NAME_1 repeats the
    ''' same text, so the two must be kept in step.
    ''' </summary>
    Public Const CREVIZE_FILE_NEW_NAME_STRING As String = "Beze jména"
    Public Const CREVIZE_FILE_PROMT_CLEAR As String = "<div><b>Opravdu chcete všechno smazat ?</b></div>"

#End Region

#Region "STRINGS"

    Public Const CSTRING_REVIZE_TAB_NAME As String = "Revizní zpráva - "
#Region "REVIZE"

    ''' <summary>
    ''' Section markers of the report file; whatever reads and writes that file must use these
    ''' constants so the exact marker text matches on both sides.
    ''' </summary>
    Public Const CSTRING_REVIZE_START As String = ":START:"
    Public Const CSTRING_REVIZE As String = ":REVIZE:"
    Public Const CSTRING_DODAVATEL As String = ":DODODAVATEL:"
    Public Const CSTRING_ODBERATEL As String = ":ODBERATEL:"
    Public Const CSTRING_FAKTURA As String = ":FAKTURA:"
    Public Const CSTRING_WORKS As String = ":WORKS:"
    Public Const CSTRING_VOLTAS As String = ":VOLTAS:"
    Public Const CSTRING_END As String = ":END:"
    ''' <summary>
    ''' Field separator used by SplitStringsFromLine, so a field value containing ";" would be split
    ''' into two fields on reading.
    ''' </summary>
    Public Const CSTRING_SPLITTER As String = ";"

#End Region
    ''' <summary>
    ''' Each fragment carries its own leading or trailing space, so joining them with the object
    ''' name and dates needs no extra separators.
    ''' </summary>
    Public Const CSTRING_FAKTURA_BASE As String = "Fakturujeme vám za elektrorevizi objektu "
    Public Const CSTRING_FAKTURA_BASE_1 As String = " v oddobí od "
    Public Const CSTRING_FAKTURA_BASE_2 As String = " do "
    Public Const CSTRING_FAKTURA_ADD_WORK As String = " plus pomocné práce"
    Public Const CSTRING_FAKTURA_ADD_MAT As String = " a materiál. "

#Region "REGISTRY"
    ''' <summary>
    ''' Registry subkey path and value name under which the chosen theme is stored.
    ''' </summary>
    Public Const CSTRING_REGISTRY_KEY As String = "Software\Example Company\Revizní ceník 2016"
    Public Const CSTRING_REGISTRY_THEME_VALUE As String = "Theme"
#End Region
#Region "CENIK"
    Public Const CSTRING_CENIK_NAME_DEFAULT As String = "výchozí"
    Public Const CSTRING_CENIK_NAME_FROM_REVIZE As String = "uložený s revizí"
    Public Const CSTRING_CENIK_SAVE_CHANGES_INFO As String = "<div><b>Nové hodnoty byly zdárně uloženy.</b></div>"
    Public Const CSTRING_CENIK_SAVE_CHANGES_PROMT As String = "<div>Změny se projeví po uzavření formuláře.</div>"
    Public Const CSTRING_CENIK_SAVE_CHANGES_QUESTION As String = "<div><b>V ceníku byly provedeny změny.</b></div>"
    Public Const CSTRING_CENIK_SAVE_CHANGES_QUESTION_1 As String = "<div>Chcete je uložit jako nové výchozí hodnoty ?</div>"
#End Region
#End Region

#Region "Chybové hlášení"
    Public Const CERROR_TITLE As String = "Chybička se vloudila..."
    ''' <summary>
    ''' Any of these texts can be passed to MsgBoxErrEntryValue, which always appends
    ''' CERROR_VALUE_REPAIR as a final line.
    ''' </summary>
    Public Const CERROR_VALUE_BLANK As String = "<div>Zadaná hodnota je povinná a nesmí být prázdná.</div>"
    Public Const CERROR_VALUE_FORMAT As String = "<div>Hodnota musí obsahovat platný formát.</div>"
    Public Const CERROR_VALUE_REPAIR As String = "<div>Zkontrolujte zadanou hodnotu a proveďte opravu.</div>"
    Public Const CERROR_MAIL As String = "<div><b>Chybné zadání e-mailové adresy !</b></div>"

    Public Const CERROR_FILE_NOT_EXIST As String = "<div>Soubor Ceníku nebyl nalezen.</div><div>Byl buď smazán, nebo přemístěn.</div>"
    Public Const CERROR_FILE_READ As String = "<div><b>Chyba čtení ze souboru !</b></div>"
    Public Const CERROR_FILE_BAD As String = "<div>Soubor je poškozen a nelze jej správně načíst.</div>"
    Public Const CERROR_FILE_NAME As String = "<div><b>Název souboru není platný !</b></div>"
    Public Const CERROR_REVIZE_FILE_NAME_1 As String = "<div>Nesmí být totožný se jménem 'Beze jména'.</div>"

    Public Const CERROR_CENIK_DELETE_DEFAULT_1 As String = "<div><b>Operaci bohužel nelze provést.</b></div>"
    Public Const CERROR_CENIK_DELETE_DEFAULT_2 As String = "<div>Výchozí ceník prostě smazat nelze.</div>"
    Public Const CERROR_CENIK_FILE_NAME_1 As String = "<div>Nesmí být totožný se jmény</div>"
    Public Const CERROR_CENIK_FILE_NAME_2 As String = "<div>'Default','Výchozí' nebo 'Neuložený'.</div>"

    Public Const CERROR_FAKTURA_NUMBER As String = "<div><b>Chybí číslo faktury !</b></div>"
    Public Const CERROR_FAKTURA_SMLOUVA As String = "<div><b>Chybí číslo slmouvy !</b></div>"
    Public Const CERROR_FAKTURA_OBJEDNAVKA As String = "<div><b>Chybí číslo objednávky !</b></div>"
    Public Const CERROR_FAKTURA_DATE_VYSTAVENI As String = "<div><b>Chybné zadání data vystavení !</b></div>"
    Public Const CERROR_FAKTURA_DATE_VYSTAVENI_1 As String = "<div>Datum vystavení nemůže být pozdější,než datum splatnosti.</div>"
    Public Const CERROR_FAKTURA_DATE_VYSTAVENI_2 As String = "<div>Datum vystavení nemůže být pozdější,než datum plnění.</div>"
    Public Const CERROR_FAKTURA_DATE_SPLATNOST As String = "<div><b>Chybné zadání data splatnosti !</b></div>"
    Public Const CERROR_FAKTURA_DATE_SPLATNOST_1 As String = "<div>Datum splatnosti nemůže být pozdější,než datum plnění.</div>"
    Public Const CERROR_FAKTURA_DATE_PLNENI As String = "<div><b>Chybné zadání data zdanitelného plnění !</b></div>"
    Public Const CERROR_FAKTURA_URADA As String = "<div><b>Chybné zadání způsobu úhrady !</b></div>"

    Public Const CERROR_DODAVATEL_NAME As String = "<div><b>Chybí jméno dodavatele !</b></div>"
    Public Const CERROR_DODAVATEL_COMPANY As String = "<div><b>Chybí sídlo dodavatele !</b></div>"

    Public Const CERROR_ODBERATEL_NAME As String = "<div><b>Chybí jméno odběratele !</b></div>"
    Public Const CERROR_ODBERATEL_COMPANY As String = "<div><b>Chybné sídlo odběratele !</b></div>"
    Public Const CERROR_ODBERATEL_OBJECT As String = "<div><b>Chybné určení objektu !</b></div>"
    Public Const CERROR_ODBERATEL_DATE_OD As String = "<div><b>Chybné zadání počátečního data !</b></div>"
    Public Const CERROR_ODBERATEL_DATE_OD_1 As String = "<div>Datum počátku nemůže být pozdější,než datum ukončení.</div>"
    Public Const CERROR_ODBERATEL_DATE_DO As String = "<div><b>Chybné zadání konečného data !</b></div>"
#End Region

#Region "Strings_Archiv"
    Public Const CSTRING_ARCHIVE_NEW As String = "Nový Archiv - [ neuložený]"
    Public Const CSTRING_ARCHIVE_TITLE_DEFAULT As String = "Možnosti archivace"
    ''' <summary>
    ''' Opens a bracket without closing it; the archive name and the closing text have to be
    ''' appended by whoever uses it.
    ''' </summary>
    Public Const CSTRING_ARCHIVE_TITLE_ACTIVE As String = "Aktivní Archiv - [ "
    Public Const CSTRING_ARCHIVE_CREATE_INFO As String = "Archiv by úspěšně vytvořen."
    Public Const CSTRING_ARCHIVE_UPDATE_INFO As String = "Archiv by úspěšně aktualizován."
    Public Const CSTRING_ARCHIVE_EXTRACT_INFO As String = "<div><b>Vybrané soubory byly úspěšně extrahovány.</b></div>"
    Public Const CSTRING_ARCHIVE_PROMT_ITEM_DELETE As String = "<div><b>Opravdu chcete soubor(y) z Archivu odstranit ?</b></div>"

    Public Const CSTRING_ARCHIVE_PROMT_FILE_DELETE As String = "<div><b>Opravdu chcete soubor Archivu odstranit ?</b></div>"

    Public Const CSTRING_ARCHIVE_TITLE_BLANK As String = "Odstranění prázdného Archivu"
    Public Const CSTRING_ARCHIVE_PROMT_FILE_BLANK As String = "<div><b>Archiv neobsahuje žádné platné položky.</b></div>"
    ''' <summary>
    ''' Shown together with CSTRING_ARCHIVE_PROMT_FILE_BLANK by MsgBoxDeleteBlankArchive.
    ''' </summary>
    Public Const CSTRING_ARCHIVE_PROMT_FILE_BLANK_1 As String = "<div>Jeho velikost bude tedy nulová.</div><div>Chcete soubor Archivu odstranit z disku ?</div>"

#End Region

#Region "HTML template"
    ''' <summary>
    ''' Ends with an open &lt;title&gt; tag and CSTRING_HTML_CSS starts with &lt;/title&gt;, so a
    ''' page is built as TOP + title text + CSS + BODY + content + BOTTOM. The meta tag declares
    ''' windows-1250, so the written bytes must use that code page for the Czech text to display
    ''' correctly.
    ''' </summary>
    Public Const CSTRING_HTML_TOP As String = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.01//EN"" ""http://www.w3.org/TR/html4/strict.dtd""><html><head><meta http-equiv=Content-Type content=""text/html; charset=windows-1250""><meta http-equiv=""Content-Style-Type"" content=""text/css""><title>"
    Public Const CSTRING_HTML_CSS As String = "</title><style type = 'text/css'><!--.BodyCenter {font-family:'Segoe UI';font-weight:normal;text-align:left;}.tdQuote {padding-left:5px;vertical-align:top;}.trLeft {padding-left:5px;font-weight:bold;} .trCenter {font-weight:bold;text-align:center;}.trRight {padding-right:5px;font-weight:bold;text-align:right;} .trIndent {padding-left:79px;font-weight:bold;}.tdLeft {padding-left:5px;} .tdCenter {text-align:center;} .tdRight {padding-right:5px;text-align:right;} --></style></head>"
    Public Const CSTRING_HTML_BODY As String = "<body class='BodyCenter' style='background-color:white;color:black;font-size:10pt;font-style:normal;vertical-align:middle;white-space:nowrap;'>"
    Public Const CSTRING_HTML_HEARDER As String = "<div align=""center"" style = 'font-weight:bold;'>Fakturační podklad k úkonům provedeným při revizi elektrických zařízení a hromosvodu</div><br>"
    Public Const CSTRING_HTML_BOTTOM As String = "</body></html>"

    Public Const CSTRING_HTML_TABLE_FAKTURA As String = "<table class='faktura' align=""center"" cellpadding='0' cellspacing='0' style='width:655.18pt; table-layout:fixed;'><col class='trLeft' style ='width:55.26pt;'><col class='tdLeft' style ='width:272.33pt;'><col class='trLeft' span='2' style ='width:55.26pt;'><col class='tdLeft' style ='width:217.07pt;'>"
    ''' <summary>
    ''' Opens the bordered works table and writes its six-column header row; item rows and the
    ''' closing &lt;/table&gt; have to be appended afterwards, and each row needs six cells to match
    ''' the col widths.
    ''' </summary>
    Public Const CSTRING_HTML_TABLE_WORKS As String = "<table align=""center"" border='1' cellpadding='0' cellspacing='0' style='width:647.25pt; table-layout:fixed; border-collapse:collapse;'><col style ='width:55.26pt;'><col style ='width:315.73pt;'><col span='2' style ='width:55.26pt;'><col style ='width:86.81pt;'><col style ='width:86.81pt;'><tr style='height:13.84pt;'><td class='trCenter'>Položka</td><td class='trLeft'>Popis úkonu</td><td class='trCenter'>Jednotka</td><td class='trCenter'>Množství</td><td class='trCenter'>Cena / jednotka</td><td class='trCenter'>Cena bez DPH</td></tr>"
    Public Const CSTRING_HTML_TABLE_FOOTER As String = "<table align=""center"" cellpadding='0' cellspacing='0' style='width:655.13pt; table-layout:fixed;'><col style ='width:55.26pt;'><col style ='width:315.73pt;'><col span='2' style ='width:55.26pt;'><col span='2' style ='width:86.81pt;'>"

    ''' <summary>
    ''' Opens a div and a table that stay open; CSTRING_HTML_DOKLAD_FOOTER closes both.
    ''' </summary>
    Public Const CSTRING_HTML_TABLE_DOKLAD As String = "<div><table align=""center"" cellpadding='0' cellspacing='0' style='width:711.17pt; table-layout:fixed;'><col style ='width:178.39pt;'><col span='2' style ='width:177.59pt;'><col style ='width:157.87pt;'><col style ='width:19.73pt;'><tr style='height:13.84pt;'></tr>"
    ''' <summary>
    ''' Already ends with &lt;/body&gt;&lt;/html&gt;, so a page finished with this footer must not
    ''' also get CSTRING_HTML_BOTTOM.
    ''' </summary>
    Public Const CSTRING_HTML_DOKLAD_FOOTER As String = "<tr style='height:58.26pt;'></tr><tr style='height:58.26pt;'></tr><tr style='height:13.84pt;'><td class='tdLeft'></td><td Class='tdCenter' colspan = '2' rowspan ='1'>.....................................................................</td></tr><tr style='height:13.84pt;'></tr><tr style='height:13.84pt;'><td class='tdLeft'></td> <td class='tdCenter' colspan = '2' rowspan ='1'>Razítko a podpis</td></tr><tr style='height:13.84pt;'></tr></table></div></body></html>"

#End Region
    ''' <summary>
    ''' Command ID passed to the browser's ExecWB; &amp;H3F is the OLECMDID value for optical zoom.
    ''' </summary>
    Private Enum Exec
        OLECMDID_OPTICAL_ZOOM = &H3F
    End Enum
    ''' <summary>
    ''' Members are numbered implicitly from 0 to 3 in this order, which is the numbering ExecWB
    ''' expects for these options, so they must not be reordered.
    ''' </summary>
    Private Enum execOpt
        OLECMDEXECOPT_DODEFAULT
        OLECMDEXECOPT_PROMPTUSER
        OLECMDEXECOPT_DONTPROMPTUSER
        OLECMDEXECOPT_SHOWHELP
    End Enum
    ''' <summary>
    ''' ActiveXInstance is typed as Object, so ExecWB is resolved by late binding at run time.
    ''' nValue is the zoom in percent, e.g. 150 for 150 %. Any failure, such as no document being
    ''' loaded yet, is only shown as a plain MsgBox and is not passed to the caller.
    ''' </summary>
    Public Sub PerformZoom(ByRef wb As WebBrowser, ByVal nValue As Integer)
        Try
            wb.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, nValue, IntPtr.Zero)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Button1 (Yes) is the default, so pressing Enter accepts opening the licence settings; the
    ''' caller acts on the returned DialogResult.
    ''' </summary>
    Public Function MsgBoxErrAppDemo() As DialogResult
        Return MessageBoxEx.Show(CERROR_APP_DEMO_MODE & CERROR_APP_DEMO_MODE_1, CSTRING_FILE_PROMT_TITLE_SAVED, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    End Function

    Public Sub MsgBoxChangeValues()
        MessageBoxEx.Show(CSTRING_CENIK_SAVE_CHANGES_INFO & CSTRING_CENIK_SAVE_CHANGES_PROMT, CSTRING_FILE_SAVE_CHANGES_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' strInfo is shown unchanged, e.g. CSTRING_ARCHIVE_CREATE_INFO or
    ''' CSTRING_ARCHIVE_EXTRACT_INFO.
    ''' </summary>
    Public Sub MsgBoxArchiveInfo(ByVal strInfo As String)
        MessageBoxEx.Show(strInfo, CSTRING_ARCHIVE_TITLE_DEFAULT, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Uses the Information icon even though it reports invalid input.
    ''' </summary>
    Public Sub MsgBoxErrEntryValue(ByVal strInfo As String)
        MessageBoxEx.Show(strInfo & CERROR_VALUE_REPAIR, CERROR_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Button2 (No) is the default here and in the next two prompts, so pressing Enter cancels the
    ''' deletion.
    ''' </summary>
    Public Function MsgBoxDeleteValue(ByVal strInfo As String) As DialogResult
        Return MessageBoxEx.Show(strInfo & CSTRING_FILE_PROMT_NO_BACK, CSTRING_FILE_PROMT_TITLE_DELETE, MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
    End Function
    Public Function MsgBoxDeleteItem(ByVal strInfo As String) As DialogResult
        Return MessageBoxEx.Show(strInfo, CSTRING_FILE_PROMT_TITLE_DELETE, MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
    End Function
    Public Function MsgBoxDeleteBlankArchive() As DialogResult
        Return MessageBoxEx.Show(CSTRING_ARCHIVE_PROMT_FILE_BLANK & CSTRING_ARCHIVE_PROMT_FILE_BLANK_1, CSTRING_ARCHIVE_TITLE_BLANK, MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
    End Function
    ''' <summary>
    ''' The optional default can be a constant because VB requires optional parameter defaults to be
    ''' compile-time constants.
    ''' </summary>
    Public Function MsgBoxSavedFile(Optional strPromt As String = CSTRING_FILE_PROMT_SAVED) As DialogResult
        Return MessageBoxEx.Show(strPromt & CSTRING_FILE_PROMT_SAVED_1, CSTRING_FILE_PROMT_TITLE_SAVED, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    End Function
    ''' <summary>
    ''' Builds ":USER:" &amp; sUser &amp; ":COMPANY:" &amp; sCompany, e.g. user "u1" and company
    ''' "c1" give ":USER:u1:COMPANY:c1", encrypts it with the licence key text, and accepts sKey
    ''' only if it equals that output exactly. String.Equals is ordinal and case-sensitive, so extra
    ''' spaces or a different letter case fail; a Nothing sKey throws instead of returning False.
    ''' </summary>
    Public Function ValidateLicenceKey(ByVal sUser As String, ByVal sCompany As String, ByVal sKey As String) As Boolean
        Dim sCipher As New C3DES(CSTRING_PASSWORD_LICENCE)
        Dim sUserAsString As String = CSTRING_LICENCE_USER & sUser & CSTRING_LICENCE_COMPANY & sCompany
        Dim sCreatedKey As String = sCipher.EncryptData(sUserAsString)
        If (sKey.Equals(sCreatedKey)) Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Empty fields are kept: "a;b;;c" gives {"a","b","","c"}, and an empty line gives a single
    ''' empty element rather than an empty array.
    ''' </summary>
    Public Function SplitStringsFromLine(ByRef strLine As String) As String()
        Return Split(strLine, CSTRING_SPLITTER)
    End Function

#Region "File_Function"

    ''' <summary>
    ''' Encrypts the whole text with pwd and replaces any existing file, because the append argument
    ''' is False. File system errors are not caught and reach the caller.
    ''' </summary>
    Public Sub WriteToCipherFile(ByRef strText As String, ByVal strFile As String, ByVal pwd As String)
        Dim sCipher As New C3DES(pwd) : Dim strOutput As String = sCipher.EncryptData(strText) : _
        My.Computer.FileSystem.WriteAllText(strFile, strOutput, False)
    End Sub
    ''' <summary>
    ''' Returns "" after showing a message both when the file is missing and when decryption fails,
    ''' so the caller sees the same result as for an empty decrypted text. ReadFromCipherFile needs
    ''' the same pwd that WriteToCipherFile used.
    ''' </summary>
    Public Function ReadFromCipherFile(ByVal strFile As String, ByVal pwd As String) As String
        If My.Computer.FileSystem.FileExists(strFile) Then
            Dim strText As String : strText = My.Computer.FileSystem.ReadAllText(strFile)
            Dim sCipher As New C3DES(pwd) : Dim strOutput As String
            ' Only DecryptData is inside the Try; errors from ReadAllText still reach the caller.
            Try : strOutput = sCipher.DecryptData(strText) : Catch ex As Exception
                MessageBoxEx.Show(CERROR_FILE_READ & CERROR_FILE_BAD, CERROR_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Warning) : Return "" : End Try : Return strOutput
        Else : MessageBoxEx.Show(CERROR_FILE_NOT_EXIST, CERROR_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ""
        End If
    End Function

#End Region
    ''' <summary>
    ''' Clearing FileName keeps an earlier selection from being offered again. The dialog only
    ''' accepts an existing .rza file, and the caller reads the chosen path from ofd.FileName when
    ''' the result is OK.
    ''' </summary>
    Public Function ShowOpenArchiveDialog(ByRef ofd As System.Windows.Forms.OpenFileDialog, ByRef Owner As System.Windows.Forms.IWin32Window) As System.Windows.Forms.DialogResult
        With ofd : .Title = "Otevřít soubor Archivu" : .InitialDirectory = CSTRING_APP_USER_PATH : _
        .Filter = "Soubory Archivů|*.rza" : .FilterIndex = 1 : .Multiselect = False : _
        .CheckFileExists = True : .CheckPathExists = True : .AutoUpgradeEnabled = True : _
        .FileName = "" : Return .ShowDialog(Owner) : End With
    End Function
    ''' <summary>
    ''' sFilter uses the usual "Description|*.ext" pairs, and nFilter is the 1-based index of the
    ''' pair selected first. AddExtension together with DefaultExt appends sDefExt when the user
    ''' types a name without an extension.
    ''' </summary>
    Public Function ShowSaveFileDialog(ByRef sfd As System.Windows.Forms.SaveFileDialog, _
                                       ByRef Owner As System.Windows.Forms.IWin32Window, _
                                       ByVal sFilter As String, _
                                       ByVal sDefExt As String, ByVal nFilter As Integer) As System.Windows.Forms.DialogResult
        With sfd
            .Title = "Uložit soubor jako..." : .InitialDirectory = CSTRING_APP_USER_PATH : _
            .Filter = sFilter : .FilterIndex = nFilter : .DefaultExt = sDefExt : _
            .CheckPathExists = True : .AutoUpgradeEnabled = True : .AddExtension = True : _
            .OverwritePrompt = True : .FileName = ""
            ' OverwritePrompt makes the dialog itself ask before an existing file is chosen; the
            ' caller still does the writing to sfd.FileName.
            Return .ShowDialog(Owner)
        End With
    End Function
End Module
