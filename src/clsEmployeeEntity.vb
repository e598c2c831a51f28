''' <summary>
''' Plain holder for an employee's id and first and last name, kept as strings; each property reads
''' and writes only its own backing field.
''' </summary>
Public Class clsEmployeeEntity

    Private m_strEmployeeID As String
    Private m_strFirstName As String
    Private m_strLastName As String

    ''' <summary>
    ''' Accepts any string, including Nothing, without checks.
    ''' </summary>
    Public Property EmployeeID() As String
        Get
            Return m_strEmployeeID
        End Get
        Set(ByVal Value As String)
            m_strEmployeeID = Value
        End Set
    End Property

    Public Property FirstName() As String
        Get
            Return m_strFirstName
        End Get
        Set(ByVal Value As String)
            m_strFirstName = Value
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return m_strLastName
        End Get
        Set(ByVal Value As String)
            m_strLastName = Value
        End Set
    End Property

End Class
