''' <summary>
''' Wrapper of the same kind as CVoltas, but for CWork items: a Visual Basic Collection reached by
''' position from 1 or by key. Failed lookups give Nothing, and failed removals are ignored.
''' </summary>
Public Class CWorks
    Protected m_pCollection As Collection
    Protected m_pIsChanged As Boolean

    Public Sub New()
        m_pCollection = New Collection
        m_pIsChanged = False
    End Sub

    Public Sub Clear()
        If Not IsNothing(m_pCollection) Then
            m_pCollection.Clear()
        End If
    End Sub

    Public ReadOnly Property Count() As Integer
        Get
            Return m_pCollection.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal nIndex As Integer) As CWork
        Get
            Try
                Item = TryCast(m_pCollection.Item(nIndex), CWork)
            Catch ex As Exception
                Item = Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The same as Item(nIndex), under the name that CCenik calls.
    ''' </summary>
    Public ReadOnly Property Work(ByVal nIndex As Integer) As CWork
        Get
            Return Item(nIndex)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal Key As String) As CWork
        Get
            Try
                Item = TryCast(m_pCollection.Item(Key), CWork)
            Catch ex As Exception
                Item = Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Without a key the item can only be reached by position.
    ''' </summary>
    Public Sub Add(ByVal Item As CWork, Optional ByVal Key As String = Nothing)
        m_pCollection.Add(Item, Key)
    End Sub

    ''' <summary>
    ''' Takes quantity before price, but the CWork constructor takes price before quantity, so the
    ''' arguments are passed crossed and nCena still fills Cena. The item is keyed by its ID as
    ''' text, so a repeated ID throws from Collection.Add.
    ''' </summary>
    Public Sub Add(ByVal nID As UInt32, ByVal strName As String, ByVal nJednotka As CWork.eJednotka, ByVal nPocet As UInt32, ByVal nCena As Decimal)

        Dim oItem As CWork = New CWork(CInt(nID), strName, nJednotka, nCena, CInt(nPocet))

        m_pCollection.Add(oItem, nID.ToString)

    End Sub

    Public Sub Remove(ByVal nIndex As Integer)
        Try
            m_pCollection.Remove(nIndex)
        Catch ex As Exception

        End Try
    End Sub


    Public Sub Remove(ByVal Key As String)
        Try
            m_pCollection.Remove(Key)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Add, Remove and Clear leave this flag as it is.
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
