' Holds one revision document made of a supplier, a customer, an invoice and a price list, and
' moves it to and from an encrypted text file. CreateDefaultBlank must run first, because it
' creates the four parts that loading, saving, ResetAll and IsChanged all dereference. WriteToFile
' builds the text section by section and hands it to WriteToCipherFile. LoadFromFile decrypts with
' ReadFromCipherFile, reads the header, the name and the three data lines itself, and passes the
' rest of the reader on to CCenik.LoadFromStream.
Imports System.IO
Public Class CRevize
    Protected m_pName As String
    Protected m_pDodavatel As CDodavatel
    Protected m_pOdberatel As COdberatel
    Protected m_pCenik As CCenik
    Protected m_pFaktura As CFaktura
    Protected m_pSum As Double
    ''' <summary>
    ''' Password passed to both ReadFromCipherFile and WriteToCipherFile, so saving and loading use
    ''' the same value.
    ''' </summary>
    Const CSTRING_PASSWORD_FILE As String = "FILE_PASSWORD_PLACEHOLDER"

    Public Sub New()
        m_pName = ""
    End Sub

    Public Sub New(ByVal strName As String)
        m_pName = strName
    End Sub

    ''' <summary>
    ''' Sets every part to Nothing, so CreateDefaultBlank has to run again before this object can be
    ''' loaded, saved or reset.
    ''' </summary>
    Protected Sub pClearAll()
        m_pName = ""
        m_pDodavatel = Nothing
        m_pOdberatel = Nothing
        m_pCenik = Nothing
        m_pSum = 0
        m_pFaktura = Nothing
    End Sub

    Public Property Name As String
        Set(value As String)
            m_pName = value
        End Set
        Get
            Return m_pName
        End Get
    End Property

    Public Property Suma As Double
        Set(value As Double)
            m_pSum = value
        End Set
        Get
            Return m_pSum
        End Get
    End Property

    Public ReadOnly Property Dodavatel As CDodavatel
        Get
            Return m_pDodavatel
        End Get
    End Property

    Public ReadOnly Property Odberatel As COdberatel
        Get
            Return m_pOdberatel
        End Get
    End Property

    Public ReadOnly Property Faktura As CFaktura
        Get
            Return m_pFaktura
        End Get
    End Property

    Public ReadOnly Property Cenik As CCenik
        Get
            Return m_pCenik
        End Get
    End Property

    ''' <summary>
    ''' The setter and getter touch only the price list and the invoice, and both throw
    ''' NullReferenceException until CreateDefaultBlank has created them. The getter uses Or, which
    ''' evaluates both flags, and is True when either one is set.
    ''' </summary>
    Public Property IsChanged As Boolean
        Set(value As Boolean)
            m_pCenik.IsChanged = value
            m_pFaktura.IsChanged = value
        End Set
        Get
            Return m_pCenik.IsChanged Or m_pFaktura.IsChanged
        End Get
    End Property

    ''' <summary>
    ''' Maps the ten supplier fields by position, in the order WriteToFile joins them; any other
    ''' count leaves the supplier untouched and returns False.
    ''' </summary>
    Private Function pFillLineToDodavatel(ByVal str As String()) As Boolean
        If (str.Count = 10) Then
            With m_pDodavatel
                .Name = str(0)
                .Address = str(1)
                .Phone = str(2)
                .ICO = str(3)
                .DIC = str(4)
                .Email = str(5)
                .Evidence = str(6)
                .Banka = str(7)
                .SymbolConst = str(8)
                .SymbolSpecial = str(9)
            End With
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Positional mapping for the customer. Fields 6, 8 and 9 are assigned from strings through
    ''' implicit conversion: "True" or "False" becomes the VAT flag, and date text becomes a
    ''' DateTime under the current culture. Text that does not convert raises an exception instead
    ''' of returning False.
    ''' </summary>
    Private Function pFillLineToOdberatel(ByVal str As String()) As Boolean
        If (str.Count = 10) Then
            With m_pOdberatel
                .Name = str(0)
                .Address = str(1)
                .Phone = str(2)
                .ICO = str(3)
                .DIC = str(4)
                .Email = str(5)
                .IsPlatceDPH = str(6)
                .Objekt = str(7)
                .ObdobiOd = str(8)
                .ObdobiDo = str(9)
            End With
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Field 3 is the payment method number, so "2" becomes ePrevod. Fields 4 to 7 are converted
    ''' implicitly in the same way as the customer fields, and field 8 goes through CInt before it
    ''' is stored in the Double VAT, so "21" gives 21.
    ''' </summary>
    Private Function pFillLineToFaktura(ByVal str As String()) As Boolean
        If (str.Count = 11) Then
            With m_pFaktura
                .Cislo = str(0)
                .Smlouva = str(1)
                .Objednavka = str(2)
                .Uhrada = str(3)
                .Vystaveni = str(4)
                .Splatnost = str(5)
                .Plneni = str(6)
                .Sleva = str(7)
                .DPH = CInt(str(8))
                .Text = str(9)
                .Poznamka = str(10)
            End With
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Sections must come in exactly this order. A mismatch returns False, but sections read before
    ''' it stay filled. At the end of the text ReadLine gives Nothing, so a truncated text returns
    ''' False too.
    ''' </summary>
    Private Function pLoadFromStream(ByRef osr As System.IO.StringReader) As Boolean
        If Not (CSTRING_REVIZE_START.Equals(osr.ReadLine) AndAlso CSTRING_REVIZE.Equals(osr.ReadLine)) Then
            Return False
        Else
            m_pName = osr.ReadLine()
        End If

        'nacteni dodavatele
        If Not CSTRING_DODAVATEL.Equals(osr.ReadLine) Then
            Return False
        End If

        If Not pFillLineToDodavatel(SplitStringsFromLine(osr.ReadLine())) Then
            Return False
        End If

        'nacteni odberatele
        If Not CSTRING_ODBERATEL.Equals(osr.ReadLine) Then
            Return False
        End If

        If Not pFillLineToOdberatel(SplitStringsFromLine(osr.ReadLine())) Then
            Return False
        End If


        'nacteni faktury
        If Not CSTRING_FAKTURA.Equals(osr.ReadLine) Then
            Return False
        End If

        If Not pFillLineToFaktura(SplitStringsFromLine(osr.ReadLine())) Then
            Return False
        End If

        ' The reader continues where the invoice line ended, and the whole load reports whatever
        ' CCenik.LoadFromStream returns.
        Return m_pCenik.LoadFromStream(osr)
    End Function

    ''' <summary>
    ''' Null or empty text returns False before any reader is created; otherwise the reader is
    ''' closed once parsing returns.
    ''' </summary>
    Private Function pLoadFromString(ByRef strText As String) As Boolean
        If String.IsNullOrEmpty(strText) Then
            Return False
        End If
        Dim oText As StringReader = New StringReader(strText)
        Dim bRet As Boolean = pLoadFromStream(oText)
        oText.Close()
        Return bRet

    End Function


    ''' <summary>
    ''' Z danneho souboru nacte CRevize
    ''' </summary>
    Public Function LoadFromFile(ByVal strFile As String) As Boolean
        ' A null or empty result from decryption counts as a failed load, and no part of the
        ' revision is touched.
        Dim strText As String = ReadFromCipherFile(strFile, CSTRING_PASSWORD_FILE)
        If String.IsNullOrEmpty(strText) Then
            Return False
        Else

            Return pLoadFromString(strText)

        End If
    End Function


    Public Function WriteToFile(ByVal strFile As String) As Boolean
        ' The name always becomes the file name without folder and extension, e.g. saving to
        ' "D:\data\revize7.rev" names the revision "revize7", replacing the earlier Name.
        m_pName = Path.GetFileNameWithoutExtension(strFile)
        Dim osw As New StringWriter
        Dim strLine As String
        Dim nCycle As Integer = 0

        ' The order of these writes must mirror pLoadFromStream: start marker, revision marker,
        ' name, then each section marker followed by its data.
        osw.WriteLine(CSTRING_REVIZE_START)
        osw.WriteLine(CSTRING_REVIZE)
        osw.WriteLine(m_pName)

        osw.WriteLine(CSTRING_DODAVATEL)
        strLine = m_pDodavatel.Name & ";" & _
            m_pDodavatel.Address & ";" & _
            m_pDodavatel.Phone & ";" & _
            m_pDodavatel.ICO & ";" & _
            m_pDodavatel.DIC & ";" & _
            m_pDodavatel.Email & ";" & _
            m_pDodavatel.Evidence & ";" & _
            m_pDodavatel.Banka & ";" & _
            m_pDodavatel.SymbolConst & ";" & _
            m_pDodavatel.SymbolSpecial
        osw.WriteLine(strLine)

        osw.WriteLine(CSTRING_ODBERATEL)
        ' The VAT flag goes out as Boolean.ToString and the period dates as day.month.year, the
        ' forms that pFillLineToOdberatel converts back.
        strLine = m_pOdberatel.Name & ";" & _
        m_pOdberatel.Address & ";" & _
        m_pOdberatel.Phone & ";" & _
        m_pOdberatel.ICO & ";" & _
        m_pOdberatel.DIC & ";" & _
        m_pOdberatel.Email & ";" & _
        m_pOdberatel.IsPlatceDPH.ToString & ";" & _
        m_pOdberatel.Objekt & ";" & _
        Format(m_pOdberatel.ObdobiOd, "dd.MM.yyyy") & ";" & _
        Format(m_pOdberatel.ObdobiDo, "dd.MM.yyyy")
        osw.WriteLine(strLine)

        osw.WriteLine(CSTRING_FAKTURA)
        ' The payment method is written as its enum number, e.g. eHotovost as "4".
        strLine = m_pFaktura.Cislo & ";" & _
            m_pFaktura.Smlouva & ";" & _
            m_pFaktura.Objednavka & ";" & _
            CInt(m_pFaktura.Uhrada).ToString & ";" & _
            Format(m_pFaktura.Vystaveni, "dd.MM.yyyy") & ";" & _
            Format(m_pFaktura.Splatnost, "dd.MM.yyyy") & ";" & _
            Format(m_pFaktura.Plneni, "dd.MM.yyyy") & ";" & _
            m_pFaktura.Sleva.ToString & ";" & _
            m_pFaktura.DPH.ToString & ";" & _
            m_pFaktura.Text & ";" & _
            m_pFaktura.Poznamka
        osw.WriteLine(strLine)

        osw.WriteLine(CSTRING_WORKS)
        Dim nCount As Integer = m_pCenik.Works.Count
        ' Collection positions start at 1, so the loop runs from 1 to Count, and an empty list
        ' writes only its section marker.
        For nCycle = 1 To nCount
            With m_pCenik.Works(nCycle)
                ' The price uses the "C" currency format of the current culture.
                strLine = .nID & ";" & _
                    .Name & ";" & _
                    .Jednotka & ";" & _
                    .Pocet & ";" & _
                    .Cena.ToString("C")

                osw.WriteLine(strLine)

            End With
        Next


        osw.WriteLine(CSTRING_VOLTAS)
        nCount = m_pCenik.Voltas.Count
        For nCycle = 1 To nCount
            With m_pCenik.Voltas(nCycle)
                strLine = .nID & ";" & _
                    .Name & ";" & _
                    .Value

                osw.WriteLine(strLine)

            End With
        Next

        'konec
        osw.WriteLine(CSTRING_END)

        'zapis do souboru
        Dim strText As String = osw.ToString
        WriteToCipherFile(strText, strFile, CSTRING_PASSWORD_FILE)
        osw.Close()

        ' Every path through this function returns True.
        Return True
    End Function
    ''' <summary>
    ''' Creates only the parts that are still Nothing, so existing data survives a second call, and
    ''' returns whatever CCenik.LoadFromDefaultFile reports; the other three parts exist even when
    ''' that load fails.
    ''' </summary>
    Public Function CreateDefaultBlank() As Boolean
        If (m_pCenik Is Nothing) Then
            m_pCenik = New CCenik
        End If
        If (m_pDodavatel Is Nothing) Then
            m_pDodavatel = New CDodavatel
        End If
        If (m_pOdberatel Is Nothing) Then
            m_pOdberatel = New COdberatel
        End If
        If (m_pFaktura Is Nothing) Then
            m_pFaktura = New CFaktura
        End If

        Return m_pCenik.LoadFromDefaultFile()
    End Function
    ''' <summary>
    ''' Returns False and changes nothing unless all four parts exist; otherwise it renames the
    ''' revision to CREVIZE_FILE_NEW_NAME_STRING and resets each part. The total keeps its value.
    ''' </summary>
    Public Function ResetAll() As Boolean

        If (m_pCenik Is Nothing) Then
            Return False
        ElseIf (m_pDodavatel Is Nothing) Then
            Return False
        ElseIf (m_pOdberatel Is Nothing) Then
            Return False
        ElseIf (m_pFaktura Is Nothing) Then
            Return False
        End If

        m_pName = CREVIZE_FILE_NEW_NAME_STRING
        m_pCenik.ResetAllWorks()
        m_pDodavatel.ResetAll()
        m_pOdberatel.ResetAll()
        m_pFaktura.ResetAll()
        Return True
    End Function

End Class
