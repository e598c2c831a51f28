''' <summary>
''' Holds one active location as GetLocationList builds it, with each property backed by its own
''' field and no validation.
''' </summary>
Public Class clsLocationEntity

    Private m_strInternalID As String
    Private m_strLocationID As String
    Private m_strLocationName As String

    Public Property InternalID() As String
        Get
            Return m_strInternalID
        End Get
        Set(ByVal Value As String)
            m_strInternalID = Value
        End Set
    End Property

    ''' <summary>
    ''' GetLocationList stores the record internal id here as well as in InternalID, so both hold
    ''' the same value.
    ''' </summary>
    Public Property LocationID() As String
        Get
            Return m_strLocationID
        End Get
        Set(ByVal Value As String)
            m_strLocationID = Value
        End Set
    End Property

    ''' <summary>
    ''' GetLocationList sorts its results on this name.
    ''' </summary>
    Public Property LocationName() As String
        Get
            Return m_strLocationName
        End Get
        Set(ByVal Value As String)
            m_strLocationName = Value
        End Set
    End Property

End Class
