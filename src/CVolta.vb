''' <summary>
''' One voltage entry. CRevize writes it as "id;name;value".
''' </summary>
Public Class CVolta
    Protected m_pID As Integer 'unique id
    Protected m_pName As String
    Protected m_pValue As Integer

    ''' <summary>
    ''' Is Public by default because no modifier is given, so callers can reuse an existing instance
    ''' by clearing all three fields at once.
    ''' </summary>
    Sub ResetAll()
        m_pID = 0
        m_pName = ""
        m_pValue = 0
    End Sub

    ''' <summary>
    ''' Starts as id 0, empty name and value 0.
    ''' </summary>
    Public Sub New()
        ResetAll()
    End Sub

    ''' <summary>
    ''' Stores the arguments with no checks, so a Nothing name stays Nothing here, unlike the empty
    ''' string that ResetAll gives.
    ''' </summary>
    Public Sub New(ByVal nID As Integer, ByVal strName As String, ByVal nValue As Integer)
        m_pID = nID
        m_pName = strName
        m_pValue = nValue
    End Sub

    ''' <summary>
    ''' The setters write straight to the protected fields, which derived classes can also change
    ''' directly.
    ''' </summary>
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

    Public Property Value() As Integer
        Get
            Return m_pValue
        End Get
        Set(ByVal value As Integer)
            m_pValue = value
        End Set
    End Property

End Class
