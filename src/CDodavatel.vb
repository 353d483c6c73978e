''' <summary>
''' Supplier party: extends CUser with a bank name, a constant symbol, a specific symbol and an
''' evidence string, all cleared to empty by ResetAll. CRevize saves these four as fields 6 to 9 of
''' the supplier line and reads them back by the same positions, so a new field needs changes on
''' both sides and in the count of 10.
''' </summary>
Public Class CDodavatel
    Inherits CUser
    Protected m_pBanka As String 'jmeno banky, ktera je uvedeno v dodavatel
    Protected m_pKonstantniSymbol As String
    Protected m_pSpecfickySymbol As String
    Protected m_pEvidence As String

    ''' <summary>
    ''' Clears this level, then the base levels; it also runs during base construction, because
    ''' CUser.New calls the overridable ResetAll.
    ''' </summary>
    Public Overrides Sub ResetAll()
        m_pBanka = ""
        m_pKonstantniSymbol = ""
        m_pSpecfickySymbol = ""
        m_pEvidence = ""

        MyBase.ResetAll()
    End Sub

    Public Sub New()
        ResetAll()

    End Sub

    Public Property Banka() As String
        Get
            Return m_pBanka
        End Get
        Set(ByVal value As String)
            m_pBanka = value
        End Set
    End Property

    Public Property SymbolConst() As String
        Get
            Return m_pKonstantniSymbol
        End Get
        Set(ByVal value As String)
            m_pKonstantniSymbol = value
        End Set
    End Property

    Public Property SymbolSpecial() As String
        Get
            Return m_pSpecfickySymbol
        End Get
        Set(ByVal value As String)
            m_pSpecfickySymbol = value
        End Set
    End Property

    Public Property Evidence() As String
        Get
            Return m_pEvidence
        End Get
        Set(ByVal value As String)
            m_pEvidence = value
        End Set
    End Property

End Class
