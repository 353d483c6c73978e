''' <summary>
''' Extends CUserBase with a Key string; its constructor empties the key and clears the inherited
''' fields.
''' </summary>
Public Class CUzivatel
    Inherits CUserBase

    Protected m_pKey As String

    Public Sub New()
        m_pKey = ""
        MyBase.ResetAll()
    End Sub

    Public Property Key() As String
        Get
            Return m_pKey
        End Get
        Set(ByVal value As String)
            m_pKey = value
        End Set
    End Property

End Class
