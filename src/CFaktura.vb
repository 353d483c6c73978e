''' <summary>
''' Invoice record held by a revision: number, contract, order, three dates, discount percent, VAT
''' percent, payment method, text, note and price, each kept in a field behind a plain property. New
''' and ResetAll set the same defaults: empty strings, all three dates set to the current time, 0 %
''' discount, 21 % VAT, payment not set, price 0 and not changed. CRevize saves eleven of these
''' values as one line and reads them back by position.
''' </summary>
Public Class CFaktura
    Protected m_pCislo As String
    Protected m_pSmlouva As String
    Protected m_pObjednavka As String
    Protected m_pVystaveni As DateTime
    Protected m_pSplatnost As DateTime
    Protected m_pPlneni As DateTime
    Protected m_pSleva As Integer 'procenta
    Protected m_pDPH As Double '% DPH
    Protected m_pUhrada As eUhrada
    Protected m_pText As String
    Protected m_pPoznamka As String
    Protected m_pCena As Double
    ''' <summary>
    ''' Only the IsChanged property changes this flag; the other setters leave it as it is.
    ''' </summary>
    Protected m_pIsChanged As Boolean

    ''' <summary>
    ''' Members are numbered from 0 in declaration order, and CRevize stores that number, e.g.
    ''' ePrevod as "2", and converts it back when loading, so reordering or inserting members
    ''' changes the meaning of saved files.
    ''' </summary>
    Public Enum eUhrada
        eNenastaveno
        eInkaso
        ePrevod
        eSek
        eHotovost
    End Enum


    Public Sub New()
        m_pCislo = "" : m_pSmlouva = "" : m_pObjednavka = ""
        m_pVystaveni = Date.Now : m_pSplatnost = Date.Now : m_pPlneni = Date.Now
        m_pSleva = 0
        m_pDPH = 21

        m_pUhrada = eUhrada.eNenastaveno : m_pText = "" : m_pPoznamka = ""
        m_pCena = 0 : m_pIsChanged = False
    End Sub

    ''' <summary>
    ''' Must stay in step with New, which sets the same defaults line by line.
    ''' </summary>
    Public Sub ResetAll()
        m_pCislo = "" : m_pSmlouva = "" : m_pObjednavka = ""
        m_pVystaveni = Date.Now : m_pSplatnost = Date.Now : m_pPlneni = Date.Now
        m_pSleva = 0
        m_pDPH = 21

        m_pUhrada = eUhrada.eNenastaveno : m_pText = "" : m_pPoznamka = ""
        m_pCena = 0 : m_pIsChanged = False
    End Sub

    Public Property Cislo() As String
        Get
            Return m_pCislo
        End Get
        Set(ByVal value As String)
            m_pCislo = value
        End Set
    End Property

    Public Property Smlouva() As String
        Get
            Return m_pSmlouva
        End Get
        Set(ByVal value As String)
            m_pSmlouva = value
        End Set
    End Property

    Public Property Objednavka() As String
        Get
            Return m_pObjednavka
        End Get
        Set(ByVal value As String)
            m_pObjednavka = value
        End Set
    End Property

    Public Property Vystaveni() As DateTime
        Get
            Return m_pVystaveni
        End Get
        Set(ByVal value As DateTime)
            m_pVystaveni = value
        End Set
    End Property

    Public Property Splatnost() As DateTime
        Get
            Return m_pSplatnost
        End Get
        Set(ByVal value As DateTime)
            m_pSplatnost = value
        End Set
    End Property

    Public Property Plneni() As DateTime
        Get
            Return m_pPlneni
        End Get
        Set(ByVal value As DateTime)
            m_pPlneni = value
        End Set
    End Property

    Public Property Sleva() As Integer
        Get
            Return m_pSleva
        End Get
        Set(ByVal value As Integer)
            m_pSleva = value
        End Set
    End Property

    Public Property DPH() As Double
        Get
            Return m_pDPH
        End Get
        Set(ByVal value As Double)
            m_pDPH = value
        End Set
    End Property


    Public Property Uhrada() As eUhrada
        Get
            Return m_pUhrada
        End Get
        Set(ByVal value As eUhrada)
            m_pUhrada = value
        End Set
    End Property

    ''' <summary>
    ''' Czech display text for a payment method; eNenastaveno and any number outside the enum reach
    ''' Case Else and give "nezadáno".
    ''' </summary>
    Public Shared Function UhradaToString(ByVal eValue As eUhrada) As String
        Select Case eValue
            Case eUhrada.eInkaso : Return "inkaso"
            Case eUhrada.ePrevod : Return "převodní příkaz"
            Case eUhrada.eSek : Return "šek"
            Case eUhrada.eHotovost : Return "hotovost"
            Case Else : Return "nezadáno"
        End Select
    End Function

    Public Property Text() As String
        Get
            Return m_pText
        End Get
        Set(ByVal value As String)
            m_pText = value
        End Set
    End Property

    Public Property Poznamka() As String
        Get
            Return m_pPoznamka
        End Get
        Set(ByVal value As String)
            m_pPoznamka = value
        End Set
    End Property

    ''' <summary>
    ''' The price is not part of the invoice line that CRevize writes, so it does not survive a save
    ''' and load.
    ''' </summary>
    Public Property Cena() As Double
        Get
            Return m_pCena
        End Get
        Set(ByVal value As Double)
            m_pCena = value
        End Set
    End Property

    ''' <summary>
    ''' CRevize.IsChanged reads this together with the price list's flag and sets both at once.
    ''' </summary>
    Public Property IsChanged As Boolean
        Set(value As Boolean)
            m_pIsChanged = value
        End Set
        Get
            Return m_pIsChanged
        End Get
    End Property

End Class
