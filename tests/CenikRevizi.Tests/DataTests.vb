Imports CenikRevizi

Public Class DataTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own cs-CZ culture and a
    ''' fresh temp root. CSTRING_APP_DATA_PATH and CSTRING_APP_USER_PATH are repointed there, and
    ''' only the User folder is created, so no default list exists when a test starts.
    ''' </summary>
    Private ReadOnly m_strRoot As String = UseTempFolders()

    <Fact>
    Public Sub MissingDefaultListIsWrittenWithBuiltInPricesAndReadNextTime()
        Dim strDefault As String = Path.Combine(CSTRING_APP_DATA_PATH, "default.rzc")
        Dim pCenik As New CCenik
        ' With no default file in the Data folder, loading must still succeed, and exactly two
        ' modal windows must appear; both are confirmed with OK.
        Using pAnswer As New DialogAnswer(DialogResult.OK)
            Assert.True(pCenik.LoadFromDefaultFile())
            Assert.Equal(2, pAnswer.Captions.Count)
        End Using
        ' The load wrote the built-in list to default.rzc, because the file exists now although
        ' the test never saved it.
        Assert.True(File.Exists(strDefault))
        ' These built-in values for Work(1) and Volta(3) are the ones the second load must read
        ' back from the written file.
        Assert.Equal(82.0, pCenik.Work(1).Cena)
        Assert.Equal(107003, pCenik.Volta(3).nID)

        Dim pNext As New CCenik
        Using pAnswer As New DialogAnswer(DialogResult.OK)
            ' Reading an existing default file must open no window at all, unlike the first load.
            Assert.True(pNext.LoadFromFile(strDefault))
            Assert.Empty(pAnswer.Captions)
        End Using
        Assert.Equal("přípojková skříň", pNext.Work(1).Name)
        Assert.Equal(30, pNext.Work(90).Cena)
        ' Volta can also be indexed by a string key; "107003" is the nID seen at Volta(3) in the
        ' first list.
        Assert.Equal(20, pNext.Volta("107003").Value)
    End Sub

    <Fact>
    Public Sub BillingKeepsItsPartsThroughWriteAndLoad()
        ' NewBilling gives a blank billing with the default list, and its message about the
        ' missing list is answered inside it.
        Dim pRevize As CRevize = NewBilling()
        pRevize.Dodavatel.Name = "Jan Novák" : pRevize.Dodavatel.Banka = "Banka 123/0100"
        pRevize.Odberatel.Objekt = "Byt 12" : pRevize.Odberatel.IsPlatceDPH = True
        pRevize.Odberatel.ObdobiOd = New Date(2026, 3, 1) : pRevize.Odberatel.ObdobiDo = New Date(2026, 3, 31)
        pRevize.Faktura.Cislo = "2026/17" : pRevize.Faktura.Uhrada = CFaktura.eUhrada.ePrevod
        pRevize.Faktura.Sleva = 5 : pRevize.Faktura.DPH = 15
        pRevize.Cenik.Work(3).Pocet = 4
        pRevize.Cenik.Work(91).Name = "výkopové práce" : pRevize.Cenik.Work(91).Cena = 1234.5 : pRevize.Cenik.Work(91).Pocet = 2
        Dim strFile As String = Path.Combine(CSTRING_APP_USER_PATH, "Byt 12.rzf")
        ' The file name without extension and Objekt are both "Byt 12", so the Name check below
        ' holds whichever of them Name is taken from.
        Assert.True(pRevize.WriteToFile(strFile))

        Dim pRead As CRevize = NewBilling()
        Assert.True(pRead.LoadFromFile(strFile))
        Assert.Equal("Byt 12", pRead.Name)
        Assert.Equal("Jan Novák", pRead.Dodavatel.Name)
        Assert.Equal("Banka 123/0100", pRead.Dodavatel.Banka)
        Assert.True(pRead.Odberatel.IsPlatceDPH)
        Assert.Equal(New Date(2026, 3, 31), pRead.Odberatel.ObdobiDo)
        Assert.Equal("2026/17", pRead.Faktura.Cislo)
        Assert.Equal(CFaktura.eUhrada.ePrevod, pRead.Faktura.Uhrada)
        Assert.Equal(5, pRead.Faktura.Sleva)
        Assert.Equal(15.0, pRead.Faktura.DPH)
        Assert.Equal(4, pRead.Cenik.Work(3).Pocet)
        Assert.Equal("výkopové práce", pRead.Cenik.Work(91).Name)
        Assert.Equal(1234.5, pRead.Cenik.Work(91).Cena)
        ' Celkem must be Cena times Pocet of the edited Work(91): 1234.5 × 2 = 2469, compared as
        ' Decimal.
        Assert.Equal(2469D, pRead.Cenik.Work(91).Celkem)
    End Sub

    <Fact>
    Public Sub OutOfOrderOrMissingFileDoesNotLoad()
        Dim pRevize As CRevize = NewBilling()
        Dim strFile As String = Path.Combine(CSTRING_APP_USER_PATH, "poradi.rzf")
        ' The sections are encrypted with the same key the loader reads with, but they are out of
        ' order, so the content is refused rather than the cipher. No DialogAnswer wraps these
        ' loads, so each must fail without opening a modal box.
        WriteToCipherFile(":START:" & vbCrLf & ":REVIZE:" & vbCrLf & "x" & vbCrLf & ":ODBERATEL:" & vbCrLf, strFile, "FILE_PASSWORD_PLACEHOLDER")
        Assert.False(pRevize.LoadFromFile(strFile))

        ' Utržený text: v hlavičce i uprostřed prací.
        WriteToCipherFile(":START:" & vbCrLf, strFile, "FILE_PASSWORD_PLACEHOLDER")
        Assert.False(pRevize.LoadFromFile(strFile))
        ' A complete file is written and decrypted so it can be cut 200 characters past the
        ' ":WORKS:" marker, which breaks it inside the works section.
        pRevize.WriteToFile(strFile)
        Dim strText As String = ReadFromCipherFile(strFile, "FILE_PASSWORD_PLACEHOLDER")
        WriteToCipherFile(strText.Substring(0, strText.IndexOf(":WORKS:") + 200), strFile, "FILE_PASSWORD_PLACEHOLDER")
        Assert.False(pRevize.LoadFromFile(strFile))

        Using pAnswer As New DialogAnswer(DialogResult.OK)
            ' A missing file and a plain-text file that is not encrypted each fail with exactly
            ' one message box.
            Assert.False(pRevize.LoadFromFile(Path.Combine(CSTRING_APP_USER_PATH, "neni.rzf")))
            Assert.Single(pAnswer.Captions)
        End Using
        File.WriteAllText(strFile, "není šifra")
        Using pAnswer As New DialogAnswer(DialogResult.OK)
            Assert.False(pRevize.LoadFromFile(strFile))
            Assert.Single(pAnswer.Captions)
        End Using
    End Sub

    <Fact>
    Public Sub WrongLicenceKeyIsRefused()
        ' Both an arbitrary key and an empty key must be rejected for the same user and company.
        Assert.False(ValidateLicenceKey("Jan Novák", "Elektro s.r.o.", "klíč"))
        Assert.False(ValidateLicenceKey("Jan Novák", "Elektro s.r.o.", ""))
    End Sub
End Class
