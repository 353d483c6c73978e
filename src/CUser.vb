''' <summary>
''' Adds ICO and DIC strings to CUserBase and is the parent of the supplier and customer classes.
''' New calls the overridable ResetAll, so an override in a subclass already runs during this
''' constructor, before that subclass's own constructor body.
''' </summary>
Public Class CUser
    Inherits CUserBase

    Protected m_pICO As String
    Protected m_pDIC As String
    Public Sub New()
        ResetAll()
    End Sub
    Public Overrides Sub ResetAll()
        m_pICO = "" : m_pDIC = ""
        MyBase.ResetAll()
    End Sub

    Public Property ICO() As String
        Get
            Return m_pICO
        End Get
        Set(ByVal value As String)
            m_pICO = value
        End Set
    End Property

    Public Property DIC() As String
        Get
            Return m_pDIC
        End Get
        Set(ByVal value As String)
            m_pDIC = value
        End Set
    End Property

End Class
