''' <summary>
''' Shared base for parties and users: name, address, phone, email and a changed flag. New and
''' ResetAll set the same empty values. The overrides shown clear their own fields and then call
''' MyBase.ResetAll, so the whole chain is cleared. The setters never touch the changed flag; only
''' IsChanged itself does.
''' </summary>
Public Class CUserBase

    Protected m_pName As String
    Protected m_pAddress As String
    Protected m_pPhone As String
    Protected m_pEmail As String
    Protected m_pIsChanged As Boolean

    Public Sub New()
        m_pName = ""
        m_pAddress = ""
        m_pPhone = ""
        m_pEmail = ""
        m_pIsChanged = False
    End Sub

    Public Overridable Sub ResetAll()
        m_pName = "" : m_pAddress = "" : m_pPhone = "" : m_pEmail = "" : m_pIsChanged = False
    End Sub


    Public Property Name() As String
        Get
            Return m_pName
        End Get
        Set(ByVal value As String)
            m_pName = value
        End Set
    End Property

    Public Property Address() As String
        Get
            Return m_pAddress
        End Get
        Set(ByVal value As String)
            m_pAddress = value
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return m_pPhone
        End Get
        Set(ByVal value As String)
            m_pPhone = value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return m_pEmail
        End Get
        Set(ByVal value As String)
            m_pEmail = value
        End Set
    End Property

    Public Property IsChanged As Boolean
        Set(value As Boolean)
            m_pIsChanged = value
        End Set
        Get
            Return m_pIsChanged
        End Get
    End Property


End Class
