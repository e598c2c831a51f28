''' <summary>
''' Holds one active department as GetDepartmentList builds it, with each property backed by its own
''' field and no checks on the values.
''' </summary>
Public Class clsDepartmentEntity

    Private m_strInternalID As String
    Private m_strDepartmentID As String
    Private m_strDepartmentName As String

    Public Property InternalID() As String
        Get
            Return m_strInternalID
        End Get
        Set(ByVal Value As String)
            m_strInternalID = Value
        End Set
    End Property

    ''' <summary>
    ''' GetDepartmentList fills this and InternalID with the same record internal id.
    ''' </summary>
    Public Property DepartmentID() As String
        Get
            Return m_strDepartmentID
        End Get
        Set(ByVal Value As String)
            m_strDepartmentID = Value
        End Set
    End Property

    ''' <summary>
    ''' For a child department this reads "Parent : Child", and the list is sorted on it.
    ''' </summary>
    Public Property DepartmentName() As String
        Get
            Return m_strDepartmentName
        End Get
        Set(ByVal Value As String)
            m_strDepartmentName = Value
        End Set
    End Property

End Class
