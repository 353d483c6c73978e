''' <summary>
''' CCenik holds a price list: a fixed, positionally ordered set of CWork price entries and three
''' CVolta entries, kept in m_pCWorks and m_pCVoltas. The constructor only creates 110 blank works
''' and 3 blank voltas, so one of the load or default paths must run before the entries hold real
''' values. The text format is line based: a works header, one semicolon-separated line per work, a
''' voltas header, one line per volta, then an end marker. WriteToFile and LoadFromFile pass that
''' text through the cipher helpers using one shared constant. LoadFromDefaultFile builds and saves
''' the built-in defaults when the default file cannot be read.
''' </summary>
Public Class CCenik
    ''' <summary>
    ''' Display name of the price list; LoadFromDefaultFile sets it to CSTRING_CENIK_NAME_DEFAULT
    ''' after loading or creating the defaults.
    ''' </summary>
    Private m_pName As String
    ''' <summary>
    ''' Created with the object and filled with 110 entries by pCreateBlanksObj. Loading, saving and
    ''' the default tables all address these entries by 1-based position, so their count and order
    ''' must stay fixed.
    ''' </summary>
    Private m_pCWorks As CWorks = New CWorks
    ''' <summary>
    ''' Holds three CVolta entries, also addressed by 1-based position in the default table, in
    ''' WriteToFile and in LoadFromStream.
    ''' </summary>
    Private m_pCVoltas As CVoltas = New CVoltas

    ''' <summary>
    ''' Only allocates the entries. No prices or names are set here, so a caller must load a file or
    ''' fall back to the defaults before using the values.
    ''' </summary>
    Public Sub New()
        pCreateBlanksObj()
    End Sub
    ''' <summary>
    ''' Key given to both WriteToCipherFile and ReadFromCipherFile, so a file written by WriteToFile
    ''' is decrypted with the same key when it is loaded.
    ''' </summary>
    Private Const CSTRING_PASSWORD_DEFAULT As String = "RZC_FILE_PASSWORD_PLACEHOLDER"
    ''' <summary>
    ''' Builds the entry slots in the exact order that pCreateDefaultWorks and the file format
    ''' expect: 7+2+15+37+3+16+10 keyed works, then 20 works added with Nothing as the key, giving
    ''' 110 works. Three voltas follow. Each work key is the decimal text of its id, so
    ''' Work("101001") and Work(1) refer to the same first entry.
    ''' </summary>
    Private Sub pCreateBlanksObj()
        Dim nCounterSubWork As Integer = 0
        Dim nCounterId As Integer = 0

        ' Most blocks increment before adding, so the first key in a block is its base plus one.
        ' For example, base 101000 gives keys 101001 to 101007.
        nCounterId = 101000
        For nCounterSubWork = 1 To 7
            nCounterId += 1
            Dim PwLine As CWork = New CWork
            m_pCWorks.Add(PwLine, nCounterId.ToString)
        Next
        nCounterId = 102000
        For nCounterSubWork = 1 To 2
            nCounterId += 1
            Dim PwLine As CWork = New CWork
            m_pCWorks.Add(PwLine, nCounterId.ToString)
        Next
        nCounterId = 103000
        For nCounterSubWork = 1 To 15
            nCounterId += 1
            Dim PwLine As CWork = New CWork
            m_pCWorks.Add(PwLine, nCounterId.ToString)
        Next
        nCounterId = 104000
        For nCounterSubWork = 1 To 37
            nCounterId += 1
            Dim PwLine As CWork = New CWork
            m_pCWorks.Add(PwLine, nCounterId.ToString)
        Next
        ' This block adds before incrementing, so its keys start at the base itself: 105020,
        ' 105021 and 105022. These three sit at positions 62 to 64, ahead of the 105001 block.
        ' That order is why Work(62) gets id 105020 in the default table.
        nCounterId = 105020
        For nCounterSubWork = 1 To 3
            Dim PwLine As CWork = New CWork
            m_pCWorks.Add(PwLine, nCounterId.ToString)
            nCounterId += 1
        Next
        ' Keys 105001 to 105016 take positions 65 to 80, after the 1050xx block above.
        nCounterId = 105000
        For nCounterSubWork = 1 To 16
            nCounterId += 1
            Dim PwLine As CWork = New CWork
            m_pCWorks.Add(PwLine, nCounterId.ToString)
        Next
        nCounterId = 106000
        For nCounterSubWork = 1 To 10
            nCounterId += 1
            Dim PwLine As CWork = New CWork
            m_pCWorks.Add(PwLine, nCounterId.ToString)
        Next
        ' Twenty extra slots at positions 91 to 110 get no key string, so they can only be reached
        ' by position. ResetAllWorks clears their name and price.
        For nCounterSubWork = 1 To 20
            Dim PwLine As CWork = New CWork
            m_pCWorks.Add(PwLine, Nothing)
        Next

        ' Volta keys 107001 to 107003 match the nId values that pCreateDefaultVoltas assigns to
        ' positions 1 to 3.
        nCounterId = 107000
        For nCounterSubWork = 1 To 3
            nCounterId += 1
            Dim pVolta As CVolta = New CVolta
            m_pCVoltas.Add(pVolta, nCounterId.ToString)
        Next

    End Sub

    ''' <summary>
    ''' Fills the three volta slots with default ids, texts and Values of 30, 25 and 20. It assumes
    ''' pCreateBlanksObj has already created at least three voltas.
    ''' </summary>
    Private Sub pCreateDefaultVoltas()
        With m_pCVoltas(1)
            .nId = 107001
            .Name = "Vypracování revizní zprávy při revizi do 500,- Kč"
            .Value = 30
        End With
        With m_pCVoltas(2)
            .nId = 107002
            .Name = "Vypracování revizní zprávy při revizi od 500,-  do 2000,-Kč"
            .Value = 25
        End With
        With m_pCVoltas(3)
            .nId = 107003
            .Name = "Vypracování revizní zprávy při revizi nad 2000,- Kč"
            .Value = 20
        End With
    End Sub
    ''' <summary>
    ''' Writes the built-in default id, name, unit and price into each of the 110 work slots by
    ''' position. Each nId here matches the key the slot was given in pCreateBlanksObj. Pocet is not
    ''' touched here.
    ''' </summary>
    Private Sub pCreateDefaultWorks()

        With m_pCWorks
            With .Work(1)
                .nId = 101001
                .Name = "přípojková skříň"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 82
            End With
            With .Work(2)
                .nId = 101002
                .Name = "rozvaděče do 10 přístrojů v poli"
                .Jednotka = CWork.eJednotka.ePole
                .Cena = 101
            End With
            With .Work(3)
                .nId = 101003
                .Name = "rozvaděče od 10 do 30 přístrojů v poli"
                .Jednotka = CWork.eJednotka.ePole
                .Cena = 164
            End With
            With .Work(4)
                .nId = 101004
                .Name = "rozvaděče nad 30 přístrojů v poli"
                .Jednotka = CWork.eJednotka.ePole
                .Cena = 237
            End With
            With .Work(5)
                .nId = 101005
                .Name = "na zapouzdřeném rozvaděči"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 164
            End With
            With .Work(6)
                .nId = 101006
                .Name = "rozvodnice (OCEP, desková, jádro)"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 92
            End With
            With .Work(7)
                .nId = 101007
                .Name = "elektrorozvodné jádro"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 110
            End With
            With .Work(8)
                .nId = 102001
                .Name = "zjištění stavu rozvodny do 2 jednotek (do 10 polí NN včetně)"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 191
            End With
            With .Work(9)
                .nId = 102002
                .Name = "zjištění stavu rozvodny od 3 jednotek (nad 10 polí NN)"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 392
            End With
            With .Work(10)
                .nId = 103001
                .Name = "do 5 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 36
            End With
            With .Work(11)
                .nId = 103002
                .Name = "od 5 -ti do 10 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 54
            End With
            With .Work(12)
                .nId = 103003
                .Name = "nad 10 vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 82
            End With
            With .Work(13)
                .nId = 103004
                .Name = "do 5 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 46
            End With
            With .Work(14)
                .nId = 103005
                .Name = "od 5 -ti do 10 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 72
            End With
            With .Work(15)
                .nId = 103006
                .Name = "nad 10 vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 110
            End With
            With .Work(16)
                .nId = 103007
                .Name = "do 5 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 46
            End With
            With .Work(17)
                .nId = 103008
                .Name = "od 5 -ti do 10 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 64
            End With
            With .Work(18)
                .nId = 103009
                .Name = "nad 10 vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 82
            End With
            With .Work(19)
                .nId = 103010
                .Name = "do 5 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 64
            End With
            With .Work(20)
                .nId = 103011
                .Name = "od 5 -ti do 10 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 82
            End With
            With .Work(21)
                .nId = 103012
                .Name = "nad 10 vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 110
            End With
            With .Work(22)
                .nId = 103013
                .Name = "do 5 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 82
            End With
            With .Work(23)
                .nId = 103014
                .Name = "od 5 -ti do 10 -ti vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 110
            End With
            With .Work(24)
                .nId = 103015
                .Name = "nad 10 vývodů"
                .Jednotka = CWork.eJednotka.eOkruh
                .Cena = 137
            End With
            With .Work(25)
                .nId = 104001
                .Name = "normálním"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 28
            End With
            With .Work(26)
                .nId = 104002
                .Name = "nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 46
            End With
            With .Work(27)
                .nId = 104003
                .Name = "zvlášť nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 74
            End With
            With .Work(28)
                .nId = 104004
                .Name = "s nebezpečím požáru"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 100
            End With
            With .Work(29)
                .nId = 104005
                .Name = "s nebezpečím výbuchu"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 128
            End With
            With .Work(30)
                .nId = 104006
                .Name = "světelné přenosné spotřebiče v prostoru bezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 18
            End With
            With .Work(31)
                .nId = 104007
                .Name = "normálním"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 46
            End With
            With .Work(32)
                .nId = 104008
                .Name = "nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 54
            End With
            With .Work(33)
                .nId = 104009
                .Name = "s nebezpečím požáru"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 82
            End With
            With .Work(34)
                .nId = 104010
                .Name = "s nebezpečím výbuchu"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 100
            End With
            With .Work(35)
                .nId = 104011
                .Name = "normálním"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 64
            End With
            With .Work(36)
                .nId = 104012
                .Name = "nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 72
            End With
            With .Work(37)
                .nId = 104013
                .Name = "s nebezpečím požáru"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 110
            End With
            With .Work(38)
                .nId = 104014
                .Name = "normálním"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 36
            End With
            With .Work(39)
                .nId = 104015
                .Name = "nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 46
            End With
            With .Work(40)
                .nId = 104016
                .Name = "normálním"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 46
            End With
            With .Work(41)
                .nId = 104017
                .Name = "nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 56
            End With
            With .Work(42)
                .nId = 104018
                .Name = "zvlášť nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 74
            End With
            With .Work(43)
                .nId = 104019
                .Name = "normálním"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 74
            End With
            With .Work(44)
                .nId = 104020
                .Name = "nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 82
            End With
            With .Work(45)
                .nId = 104021
                .Name = "zvlášť nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 92
            End With
            With .Work(46)
                .nId = 104022
                .Name = "normálním"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 46
            End With
            With .Work(47)
                .nId = 104023
                .Name = "nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 54
            End With
            With .Work(48)
                .nId = 104024
                .Name = "s nebezpečím požáru"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 92
            End With
            With .Work(49)
                .nId = 104025
                .Name = "s nebezpečím výbuchu"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 110
            End With
            With .Work(50)
                .nId = 104026
                .Name = "normálním"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 64
            End With
            With .Work(51)
                .nId = 104027
                .Name = "nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 72
            End With
            With .Work(52)
                .nId = 104028
                .Name = "s nebezpečím požáru"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 110
            End With
            With .Work(53)
                .nId = 104029
                .Name = "s nebezpečím výbuchu"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 128
            End With
            With .Work(54)
                .nId = 104030
                .Name = "normálním"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 54
            End With
            With .Work(55)
                .nId = 104031
                .Name = "nebezpečném"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 54
            End With
            With .Work(56)
                .nId = 104032
                .Name = "s nebezpečím požáru"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 82
            End With
            With .Work(57)
                .nId = 104033
                .Name = "s nebezpečím výbuchu"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 100
            End With
            With .Work(58)
                .nId = 104034
                .Name = "revize svářeček a svářecích agregátů"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 137
            End With
            With .Work(59)
                .nId = 104035
                .Name = "revize přenosného nářadí tř.I"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 64
            End With
            With .Work(60)
                .nId = 104036
                .Name = "revize přenosného nářadí tř.II"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 54
            End With
            With .Work(61)
                .nId = 104037
                .Name = "revize přenosného nářadí tř.III"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 46
            End With
            ' Positions 62 to 64 carry ids 105020 to 105022, matching the order in which
            ' pCreateBlanksObj added those keys.
            With .Work(62)
                .nId = 105020
                .Name = "zjištění stavu ochrany před úderem blesku"
                .Jednotka = CWork.eJednotka.eSvod
                .Cena = 48
            End With
            With .Work(63)
                .nId = 105021
                .Name = "měření přechodového odporu zemniče"
                .Jednotka = CWork.eJednotka.eSvod
                .Cena = 48
            End With
            With .Work(64)
                .nId = 105022
                .Name = "demontáž a zpětná montáž zk.svorky uzemnění"
                .Jednotka = CWork.eJednotka.eSvod
                .Cena = 48
            End With
            ' Positions 65 to 80 carry ids 105001 to 105016, which follow the 1050xx block by
            ' position even though their ids are lower.
            With .Work(65)
                .nId = 105001
                .Name = "přívodu HDS, rozvaděče"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 14
            End With
            With .Work(66)
                .nId = 105002
                .Name = "okruhů celého rozvaděče"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 18
            End With
            With .Work(67)
                .nId = 105003
                .Name = "vnitřní zapojení rozvaděče"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 14
            End With
            With .Work(68)
                .nId = 105004
                .Name = "řídící (ovládací) okruh transformátoru"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 78
            End With
            With .Work(69)
                .nId = 105005
                .Name = "na okruhu do 5 -ti vývodů"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 10
            End With
            With .Work(70)
                .nId = 105006
                .Name = "na okruhu od 5 -ti do 10 -ti vývodů"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 14
            End With
            With .Work(71)
                .nId = 105007
                .Name = "na okruhu nad 10 vývodů"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 18
            End With
            With .Work(72)
                .nId = 105008
                .Name = "spotřebiče"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 14
            End With
            With .Work(73)
                .nId = 105009
                .Name = "impedance vypínací smyčky na vypínači"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 10
            End With
            With .Work(74)
                .nId = 105010
                .Name = "měření zemnícího přechodového odporu"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 87
            End With
            With .Work(75)
                .nId = 105011
                .Name = "měření celkového zemnícího odporu ochraného vodiče"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 100
            End With
            With .Work(76)
                .nId = 105012
                .Name = "měření přechodového odporu OS nebo OP"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 18
            End With
            With .Work(77)
                .nId = 105013
                .Name = "měření, zkouška ochrany napěťového nebo proudového chrániče"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 244
            End With
            With .Work(78)
                .nId = 105014
                .Name = "měření základních el. Veličin (U, I, P, A)"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 59
            End With
            With .Work(79)
                .nId = 105015
                .Name = "zjištění sledu fází"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 23
            End With
            With .Work(80)
                .nId = 105016
                .Name = "ochrana napěťového nebo proudového chrániče"
                .Jednotka = CWork.eJednotka.eMereni
                .Cena = 28
            End With
            With .Work(81)
                .nId = 106001
                .Name = "vypnutí vedení, přezkoušení a opětné zapnutí"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 29
            End With
            With .Work(82)
                .nId = 106002
                .Name = "zjištění a označení neznámého okruhu"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 26
            End With
            With .Work(83)
                .nId = 106003
                .Name = "krytu v přípojkové skříni"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 29
            End With
            With .Work(84)
                .nId = 106004
                .Name = "víka zapouzdřeného rozvaděče"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 33
            End With
            With .Work(85)
                .nId = 106005
                .Name = "krytu v rozvaděči, rozvodnice"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 39
            End With
            With .Work(86)
                .nId = 106006
                .Name = "krytu v rozvaděči SNV"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 56
            End With
            With .Work(87)
                .nId = 106007
                .Name = "desky deskové rozvodnice"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 66
            End With
            With .Work(88)
                .nId = 106008
                .Name = "krytu spotřebiče přístrojové instalační krabice"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 17
            End With
            With .Work(89)
                .nId = 106009
                .Name = "krytu spotřebiče přístrojové instalační krabice SNV"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 63
            End With
            With .Work(90)
                .nId = 106010
                .Name = "zkušební svorky uzemnění"
                .Jednotka = CWork.eJednotka.eKus
                .Cena = 30
            End With
            ' Fills the 20 unkeyed slots in pairs: for nI = 3, Work(93) gets nId 60000 and
            ' Work(103) gets nId 70000. So positions 91 to 100 share 60000 and 101 to 110 share
            ' 70000, each with an empty name and zero price.
            For nI = 1 To 10
                With .Work(90 + nI)
                    .nId = 60000
                    .Name = ""
                    .Jednotka = CWork.eJednotka.eKus
                    .Cena = 0
                End With
                With .Work(100 + nI)
                    .nId = 70000
                    .Name = ""
                    .Jednotka = CWork.eJednotka.eKus
                    .Cena = 0
                End With
            Next
        End With

    End Sub

    ''' <summary>
    ''' Serialises every work and volta into one text block in memory, then hands it to
    ''' WriteToCipherFile. Nothing is written until the whole text is built. LoadFromStream reads
    ''' back the same layout line by line, so the order of lines here must match it.
    ''' </summary>
    Public Sub WriteToFile(strFile As String)
        Dim osr As System.IO.StringWriter = New System.IO.StringWriter
        Dim nCounter As Integer = 0
        osr.WriteLine(CSTRING_WORKS)
        With m_pCWorks
            For nCounter = 1 To .Count
                With .Work(nCounter)
                    ' Five fields per work: id, name, unit as its integer value, a literal 0 in
                    ' the Pocet field, and Cena in the current culture's currency format.
                    ' pFillLineToWork accepts only lines with exactly five fields, so adding or
                    ' removing a field breaks loading. A name that contains a semicolon would
                    ' likewise change the field count.
                    osr.WriteLine(.nId & ";" & .Name & ";" & CType(.Jednotka, Integer) & ";" & 0 & ";" & .Cena.ToString("C"))
                End With
            Next
        End With
        ' Voltas follow the works with three fields each, matching the count that pFillLineToVolta
        ' checks.
        osr.WriteLine(CSTRING_VOLTAS)
        With m_pCVoltas
            For nCounter = 1 To .Count
                With .Volta(nCounter)
                    osr.WriteLine(.nId & ";" & .Name & ";" & .Value)
                End With
            Next
        End With
        ' LoadFromStream returns True only when this marker is read after the last volta line.
        osr.WriteLine(CSTRING_END)
        ' The text is taken before the writer is closed, and then encrypted to strFile with the
        ' shared key constant.
        WriteToCipherFile(osr.ToString, strFile, CSTRING_PASSWORD_DEFAULT)
        osr.Close()
    End Sub
    ''' <summary>
    ''' Parses one split work line into the work at position nIndex. Each field is assigned through
    ''' VB implicit conversion from String. It returns False and leaves the entry unchanged when the
    ''' field count is not five.
    ''' </summary>
    Private Function pFillLineToWork(ByVal [str] As String(), nIndex As Integer) As Boolean
        If [str].Count = 5 Then
            With m_pCWorks.Work(nIndex)
                .nId = [str](0)
                .Name = [str](1)
                ' The unit is converted to Integer and then stored as CWork.eJednotka, the reverse
                ' of the CType used in WriteToFile.
                .Jednotka = CType([str](2), Integer)
                .Pocet = [str](3)
                .Cena = [str](4)
            End With
            pFillLineToWork = True
        Else
            pFillLineToWork = False
        End If
    End Function
    ''' <summary>
    ''' Volta counterpart of pFillLineToWork, for the three-field id;name;Value lines. Any other
    ''' field count leaves the volta untouched and returns False.
    ''' </summary>
    Private Function pFillLineToVolta(ByVal [str] As String(), nIndex As Integer) As Boolean
        If [str].Count = 3 Then
            With m_pCVoltas.Volta(nIndex)
                .nId = [str](0)
                .Name = [str](1)
                .Value = [str](2)
            End With
            pFillLineToVolta = True
        Else
            pFillLineToVolta = False
        End If
    End Function


    ''' <summary>
    ''' Reads the layout that WriteToFile produces, strictly in sequence. It expects the works
    ''' header, exactly m_pCWorks.Count work lines, the voltas header, exactly m_pCVoltas.Count
    ''' volta lines, and then the end marker. Results from the per-line fill functions are not
    ''' checked, so a line with the wrong field count is skipped silently. A file with a different
    ''' number of lines is misread by position. Entries filled before a failed header check keep
    ''' their new values.
    ''' </summary>
    Public Function LoadFromStream(ByRef osr As System.IO.StringReader) As Boolean

        Dim strLine As String
        Dim nCounter As Integer = 0

        strLine = osr.ReadLine
        ' A first line other than the works header returns False before any entry is changed.
        If CSTRING_WORKS.Equals(strLine) Then
            With m_pCWorks
                ' The loop count comes from the in-memory collection, not from the file. Each file
                ' line is matched to the work at the same position, for example the 62nd work line
                ' to the 105020 slot.
                For nCounter = 1 To .Count
                    strLine = osr.ReadLine
                    pFillLineToWork(SplitStringsFromLine(strLine), nCounter)
                Next
            End With

            strLine = osr.ReadLine
            ' If the voltas header is missing here, the works have already been overwritten but
            ' the function still returns False.
            If CSTRING_VOLTAS.Equals(strLine) Then
                With m_pCVoltas
                    For nCounter = 1 To .Count
                        strLine = osr.ReadLine
                        pFillLineToVolta(SplitStringsFromLine(strLine), nCounter)
                    Next
                End With

                strLine = osr.ReadLine
                ' The result depends only on the final marker. Malformed lines earlier in either
                ' block do not make it False.
                LoadFromStream = CSTRING_END.Equals(strLine)
                Exit Function
            End If
        End If
        ' Reached when either header does not match.
        LoadFromStream = False
        Exit Function
    End Function
    Private Function pLoadFromString(ByRef strText As String) As Boolean
        Dim osr As System.IO.StringReader = New System.IO.StringReader(strText)
        pLoadFromString = LoadFromStream(osr)
        osr.Close()
    End Function
    ''' <summary>
    ''' Decrypts strFile with the shared key. Empty or Nothing text returns False without any
    ''' parsing, so no entry changes in that case.
    ''' </summary>
    Public Function LoadFromFile(strFile As String) As Boolean
        Dim strText As String
        strText = ReadFromCipherFile(strFile, CSTRING_PASSWORD_DEFAULT)
        ' An empty result from ReadFromCipherFile is treated the same as a read failure.
        If Not String.IsNullOrEmpty(strText) Then
            Return pLoadFromString(strText)
        Else
            Return False    'NG
        End If
    End Function
    ''' <summary>
    ''' Loads the default price list file from the application data folder. If that load fails, it
    ''' informs the user, makes sure the folder exists, fills the built-in defaults and saves them
    ''' to that path, so the next start finds a readable file. It returns True in both branches and
    ''' sets the default name in both.
    ''' </summary>
    Public Function LoadFromDefaultFile() As Boolean
        Dim strPath As String = CSTRING_APP_DATA_PATH & "\default.rzc"

        ' A partial load that fails at a later header also lands here, and the defaults then
        ' overwrite whatever was read.
        If LoadFromFile(strPath) = False Then
            DevComponents.DotNetBar.MessageBoxEx.Show(CERROR_FILE_READ & CREVIZE_FILE_DEFAULT_CREATED_INFO, CERROR_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The folder is created only when it is missing, because WriteToFile needs the folder
            ' to exist before it can save the file.
            If IO.Directory.Exists(CSTRING_APP_DATA_PATH) Then
            Else
                IO.Directory.CreateDirectory(CSTRING_APP_DATA_PATH)
            End If
            ' Works and voltas are both filled before saving, so the written file carries a
            ' complete default set.
            pCreateDefaultWorks()
            pCreateDefaultVoltas()
            ' Saves with the same path and key that LoadFromFile reads, so the next start takes
            ' the success branch.
            Me.WriteToFile(strPath)
        End If
        ' The name is set whether the file loaded or the defaults were created.
        m_pName = CSTRING_CENIK_NAME_DEFAULT
        LoadFromDefaultFile = True
    End Function
    ''' <summary>
    ''' Sets Pocet to zero for all 110 works, then blanks the name and price of the 20 unkeyed slots
    ''' at positions 91 to 110. The fixed ids of the other 90 entries stay as they were.
    ''' </summary>
    Public Sub ResetAllWorks()
        Dim nCounter As Integer = 0
        With m_pCWorks
            ' Iterates by position over the whole collection, so all entries, including the
            ' unkeyed ones, are reset.
            For nCounter = 1 To .Count
                .Work(nCounter).Pocet = 0
            Next
        End With
        ' The range 91 to 110 matches the 20 slots added without keys in pCreateBlanksObj.
        ' Changing the number of keyed works shifts these positions.
        For nCounter = 91 To 110
            m_pCWorks(nCounter).Name = ""
            m_pCWorks(nCounter).Cena = 0
        Next
    End Sub
    Public Property Name() As String
        Get
            Return m_pName
        End Get
        Set(ByVal value As String)
            m_pName = value
        End Set

    End Property
    ''' <summary>
    ''' Exposes the live collection itself, so changes made by callers affect what WriteToFile
    ''' saves.
    ''' </summary>
    Public ReadOnly Property Works As CWorks
        Get
            Try
                Return m_pCWorks
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, CERROR_TITLE)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Default indexed access to a work by 1-based position. If the lookup throws, the error
    ''' message is shown in a message box and Nothing is returned, so callers must be ready for
    ''' Nothing.
    ''' </summary>
    Default Public ReadOnly Property Work(nIndex As Integer) As CWork
        Get
            Try
                Return m_pCWorks(nIndex)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, CERROR_TITLE)
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Lookup by key string, the decimal text of the id such as "104001". The 20 unkeyed slots
    ''' cannot be found this way. On failure it shows the message and returns Nothing.
    ''' </summary>
    Default Public ReadOnly Property Work(ByVal Key As String) As CWork
        Get
            Try
                Return m_pCWorks(Key)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, CERROR_TITLE)
                Return Nothing
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Returns the live volta collection, with the same message-box-and-Nothing handling as Works.
    ''' </summary>
    Public ReadOnly Property Voltas As CVoltas
        Get
            Try
                Return m_pCVoltas
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, CERROR_TITLE)
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Volta by 1-based position, 1 to 3 after pCreateBlanksObj. This property is not marked
    ''' Default, unlike Work. On a failed lookup it shows the error and returns Nothing.
    ''' </summary>
    Public ReadOnly Property Volta(nIndex As Integer) As CVolta
        Get
            Try
                Return m_pCVoltas(nIndex)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, CERROR_TITLE)
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Volta by key "107001" to "107003". A failed lookup shows the error and yields Nothing.
    ''' </summary>
    Public ReadOnly Property Volta(ByVal Key As String) As CVolta
        Get
            Try
                Return m_pCVoltas(Key)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, CERROR_TITLE)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Combines the change flags of both collections. Setting it pushes the same value into both,
    ''' for example False after a save clears both flags together.
    ''' </summary>
    Public Property IsChanged() As Boolean
        Get
            ' Or evaluates both flags, so the list counts as changed if either collection reports
            ' a change.
            Return m_pCWorks.IsChanged Or m_pCVoltas.IsChanged
        End Get
        Set(value As Boolean)
            ' Both collections get the same value so that the getter reflects the new state right
            ' away.
            m_pCWorks.IsChanged = value
            m_pCVoltas.IsChanged = value
        End Set
    End Property

End Class
