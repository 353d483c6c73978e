''' <summary>
''' One priced work item in a price list: ID, name, unit, quantity and unit price. Celkem derives
''' the line total from quantity and price, IsRelevant tells whether the quantity is above zero, and
''' JednotkaToString gives the Czech unit name.
''' </summary>
Public Class CWork
    Protected m_pID As Integer 'unique id
    Protected m_pName As String
    Protected m_pJednotka As eJednotka
    Protected m_pPocet As Integer
    Protected m_pCena As Double


    Sub ResetAll()
        m_pID = 0
        m_pName = ""
        m_pJednotka = eJednotka.eKus
        m_pPocet = 0
        m_pCena = 0
    End Sub

    Public Sub New()
        ResetAll()
    End Sub

    ''' <summary>
    ''' Quantity starts at 0, so an item made this way is not relevant until Pocet is set; the
    ''' Decimal price is stored as a Double.
    ''' </summary>
    Public Sub New(ByVal nID As Integer, ByVal strName As String, ByVal nJednotka As eJednotka, ByVal nCena As Decimal)
        m_pID = nID
        m_pName = strName
        m_pJednotka = nJednotka
        m_pCena = nCena
        m_pPocet = 0
    End Sub


    Public Sub New(ByVal nID As Integer, ByVal strName As String, ByVal nJednotka As eJednotka, ByVal nCena As Decimal, ByVal nPocet As Integer)
        Me.New(nID, strName, nJednotka, nCena)
        m_pPocet = nPocet
    End Sub

    ''' <summary>
    ''' Numbered from 0 in declaration order; ResetAll uses eKus, the first member.
    ''' </summary>
    Public Enum eJednotka
        eKus
        ePole
        eOkruh
        eSvod
        eMereni
    End Enum
    Public Property nID() As Integer
        Get
            Return m_pID
        End Get
        Set(ByVal value As Integer)
            m_pID = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return m_pName
        End Get
        Set(ByVal value As String)
            m_pName = value
        End Set
    End Property


    Public Property Jednotka() As eJednotka
        Get
            Return m_pJednotka
        End Get
        Set(ByVal value As eJednotka)
            m_pJednotka = value
        End Set
    End Property

    Public Property Cena() As Double
        Get
            Return m_pCena
        End Get
        Set(ByVal value As Double)
            m_pCena = value
        End Set
    End Property

    Public Property Pocet() As Integer
        Get
            Return m_pPocet
        End Get
        Set(ByVal value As Integer)
            m_pPocet = value
        End Set
    End Property

    ''' <summary>
    ''' Quantity times unit price, converted to Decimal, e.g. Pocet 3 and Cena 150.5 give 451.5; a
    ''' zero on either side gives 0.
    ''' </summary>
    Public ReadOnly Property Celkem() As Decimal
        Get
            Return m_pPocet * m_pCena
        End Get
    End Property

    ''' <summary>
    ''' Zero or negative quantities count as not relevant.
    ''' </summary>
    ReadOnly Property IsRelevant() As Boolean
        Get
            If m_pPocet > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' Any value outside the five units falls through to "nezadáno".
    ''' </summary>
    Shared Function JednotkaToString(ByVal eValue As eJednotka) As String
        Select Case eValue
            Case eJednotka.eKus : Return "kus"
            Case eJednotka.ePole : Return "pole"
            Case eJednotka.eOkruh : Return "okruh"
            Case eJednotka.eSvod : Return "Svod"
            Case eJednotka.eMereni : Return "měření"
            Case Else : Return "nezadáno"
        End Select
    End Function

End Class
