Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class Employee
        Inherits Record
        
        ''' <summary>
        ''' Starts as Nothing, and stays Nothing until the firstName setter runs. While it is
        ''' Nothing the XML serializer writes no firstName element for this employee.
        ''' </summary>
        Private firstNameField As String
        
        ''' <summary>
        ''' Stored apart from firstNameField; nothing joins the two names or checks that both are
        ''' set.
        ''' </summary>
        Private lastNameField As String
        
        ''' <summary>
        ''' Surfaced through internalId, which carries XmlAttribute, so it goes out as an attribute
        ''' on the employee's element rather than as a child element; Nothing leaves the attribute
        ''' off.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Gets the same attribute handling as internalIdField. Neither setter looks at the other
        ''' identifier, so either, both or neither may be present.
        ''' </summary>
        Private externalIdField As String
        
        '''<remarks/>
        Public Property firstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                ' Stores the value exactly as given, with no trimming or check. An empty string is
                ' kept and serialized as an empty element, unlike Nothing, which omits it.
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                ' Any string, including an empty one, is written verbatim as the attribute value.
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class EmployeeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the criteria object by reference: edits made to that object after it is assigned
        ''' still appear when this search is serialized.
        ''' </summary>
        Private basicField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As EmployeeSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replaces the previous criteria reference. Assigning Nothing removes the basic
                ' element from the serialized search.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class EmployeeSearchRow
        Inherits SearchRow
    End Class
    
End Namespace
