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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class Customer
        Inherits Record
        
        ''' <summary>
        ''' Customer keeps its own backing fields and shares no state with Job, even though both
        ''' expose entityId and companyName. Moving data between them has to go property by
        ''' property.
        ''' </summary>
        Private entityIdField As String
        
        ''' <summary>
        ''' Independent of entityIdField. Either may be Nothing on its own, and then only that
        ''' element is left out of the XML.
        ''' </summary>
        Private companyNameField As String
        
        ''' <summary>
        ''' Exposed as an XML attribute by internalId. Nothing means the attribute is absent, which
        ''' is different from an empty string, which writes the attribute with no text.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Same attribute rule as internalIdField. The setters do not check the two identifiers
        ''' against each other.
        ''' </summary>
        Private externalIdField As String
        
        '''<remarks/>
        Public Property entityId() As String
            Get
                Return Me.entityIdField
            End Get
            Set
                ' The setter only stores the value, so duplicate or empty entity ids are not
                ' caught here.
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property companyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                ' Deserialization fills this from the attribute of the same name on the customer
                ' element.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class Job
        Inherits Record
        
        ''' <summary>
        ''' Job's own copy of the entity id, separate from Customer's field of the same name.
        ''' </summary>
        Private entityIdField As String
        
        Private companyNameField As String
        
        ''' <summary>
        ''' Holds an array reference. The setter keeps the caller's array itself, so later edits to
        ''' its entries change what is serialized.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Serialized as an attribute through internalId, the same way as the other record types
        ''' here.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Nothing leaves the externalId attribute off the job element.
        ''' </summary>
        Private externalIdField As String
        
        '''<remarks/>
        Public Property entityId() As String
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property companyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                ' Any value is accepted, including Nothing, which drops the element.
                Me.companyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' The XmlArrayItem setting writes a customFieldList wrapper with one customField
                ' element, in the core namespace, per array entry. A Nothing array leaves out the
                ' wrapper; an empty array writes an empty one.
                Return Me.customFieldListField
            End Get
            Set
                ' When reading XML, the serializer builds the array and assigns it through this
                ' setter, so the getter then returns that new array.
                Me.customFieldListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                ' The value lands as the internalId attribute of the job element; the setter does
                ' no format check.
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
                ' Overwrites any earlier external id without comparing it to internalId.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class CustomerSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' The property type limits this search to CustomerSearchBasic criteria, so vendor or
        ''' employee criteria objects cannot be assigned here.
        ''' </summary>
        Private basicField As CustomerSearchBasic
        
        '''<remarks/>
        Public Property basic() As CustomerSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Assigning Nothing leaves the search with no basic element at all.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class VendorSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Typed VendorSearchBasic, a class with no members of its own declared in this namespace
        ''' block.
        ''' </summary>
        Private basicField As VendorSearchBasic
        
        '''<remarks/>
        Public Property basic() As VendorSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Stores the reference as is; the same criteria object may be shared with other
                ' searches, and an edit made through one is seen by all.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class JobSearchRow
        Inherits SearchRow
    End Class
    
End Namespace
