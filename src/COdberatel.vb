''' <summary>
''' Customer party: extends CUser with an object description, a from/to period and whether the
''' customer pays VAT. CRevize saves these as fields 6 to 9 of the customer line, the flag as
''' True/False text and both dates as dd.MM.yyyy, and on load converts the text back through
''' implicit conversions.
''' </summary>
Public Class COdberatel
    Inherits CUser
    Protected m_pObjekt As String
    Protected m_pObdobiOd As DateTime
    Protected m_pObdobiDo As DateTime
    Protected m_pIsPlatceDPH As Boolean
    Public Overrides Sub ResetAll()
        m_pObjekt = "" : m_pObdobiOd = Date.Now : m_pObdobiDo = Date.Now : m_pIsPlatceDPH = False
        MyBase.ResetAll()
    End Sub
    Public Sub New()
        ResetAll()
    End Sub

    Public Property Objekt() As String
        Get
            Return m_pObjekt
        End Get
        Set(ByVal value As String)
            m_pObjekt = value
        End Set
    End Property

    Public Property ObdobiOd() As DateTime
        Get
            Return m_pObdobiOd
        End Get
        Set(ByVal value As DateTime)
            m_pObdobiOd = value
        End Set
    End Property

    Public Property ObdobiDo() As DateTime
        Get
            Return m_pObdobiDo
        End Get
        Set(ByVal value As DateTime)
            m_pObdobiDo = value
        End Set
    End Property

    Public Property IsPlatceDPH() As Boolean
        Get
            Return m_pIsPlatceDPH
        End Get
        Set(ByVal value As Boolean)
            m_pIsPlatceDPH = value
        End Set
    End Property
End Class
