''' <summary>
''' Typed wrapper over a Visual Basic Collection of CVolta items, reached by position from 1 or by
''' string key. Lookups and removals catch the Collection's exceptions, so a missing position or key
''' gives Nothing on read and has no effect on Remove.
''' </summary>
Public Class CVoltas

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

    ''' <summary>
    ''' A position outside 1 to Count, or an element that is not a CVolta, gives Nothing.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal nIndex As Integer) As CVolta
        Get
            Try
                Item = TryCast(m_pCollection.Item(nIndex), CVolta)
            Catch ex As Exception
                Item = Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The same as Item(nIndex), under the name that CCenik calls.
    ''' </summary>
    Public ReadOnly Property Volta(ByVal nIndex As Integer) As CVolta
        Get
            Return Item(nIndex)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal Key As String) As CVolta
        Get
            Try
                Item = TryCast(m_pCollection.Item(Key), CVolta)
            Catch ex As Exception
                Item = Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Without a key the item can only be reached by position.
    ''' </summary>
    Public Sub Add(ByVal Item As CVolta, Optional ByVal Key As String = Nothing)
        m_pCollection.Add(Item, Key)
    End Sub

    ''' <summary>
    ''' Keys the item by its ID as text, e.g. ID 7 under "7", so a second item with the same ID
    ''' throws from Collection.Add; IDs above Int32.MaxValue fail in CInt.
    ''' </summary>
    Public Sub Add(ByVal nID As UInt32, ByVal strName As String, ByVal nValue As UInt32)

        Dim oItem As CVolta = New CVolta(CInt(nID), strName, CInt(nValue))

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
    ''' Add, Remove and Clear leave this flag as it is; callers set it.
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
