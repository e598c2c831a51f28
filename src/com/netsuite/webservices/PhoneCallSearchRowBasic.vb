' Maps one phone-call search result row, in its basic column set, to and from SOAP XML through
' XmlSerializer. Each column is stored as an array in a private field and exposed through a
' property whose attribute fixes the XML element name. Because every column is an array, a row can
' hold zero, one or several entries per column. The setters keep whatever array reference they
' receive, without copying or checking it, and the getters return that same reference. Custom
' columns are laid out differently from the rest: they sit under a single wrapper element instead
' of repeating directly in the row.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' The XmlType namespace sets the schema namespace the serializer uses for this type.
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory "code"
    ''' makes the IDE open the class in the code view rather than a designer.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PhoneCallSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Every backing array starts as Nothing. The serializer writes no element for a column
        ''' whose array is Nothing, so an untouched column leaves no trace in the XML. On reading, a
        ''' column stays Nothing unless its element appears.
        ''' </summary>
        Private accessLevelField() As SearchColumnStringField
        
        Private assignedField() As SearchColumnSelectField
        
        Private companyField() As SearchColumnSelectField
        
        Private completedDateField() As SearchColumnDateField
        
        Private contactField() As SearchColumnSelectField
        
        Private createdDateField() As SearchColumnDateField
        
        Private endDateField() As SearchColumnDateField
        
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private lastModifiedDateField() As SearchColumnDateField
        
        Private markdoneField() As SearchColumnStringField
        
        Private messageField() As SearchColumnStringField
        
        Private ownerField() As SearchColumnSelectField
        
        Private phoneField() As SearchColumnStringField
        
        ''' <summary>
        ''' Priority and status use the enum-select column type, unlike the plain select columns
        ''' such as assigned or owner. Changing a column's element type changes how its contents are
        ''' read and written.
        ''' </summary>
        Private priorityField() As SearchColumnEnumSelectField
        
        Private startDateField() As SearchColumnDateField
        
        Private startTimeField() As SearchColumnDateField
        
        Private statusField() As SearchColumnEnumSelectField
        
        Private titleField() As SearchColumnStringField
        
        Private transactionField() As SearchColumnSelectField
        
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' XmlElementAttribute on an array property writes each item as its own element with no
        ''' wrapper. For example, an array of two items produces two sibling accessLevel elements in
        ''' the row. Every other column property except customFieldList follows the same pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("accessLevel")>  _
        Public Property accessLevel() As SearchColumnStringField()
            Get
                Return Me.accessLevelField
            End Get
            Set
                ' Only the reference is stored here. If the caller changes the array after
                ' assigning it, the row sees the change, and so does anything that serializes the
                ' row later.
                Me.accessLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("assigned")>  _
        Public Property assigned() As SearchColumnSelectField()
            Get
                Return Me.assignedField
            End Get
            Set
                Me.assignedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("company")>  _
        Public Property company() As SearchColumnSelectField()
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("completedDate")>  _
        Public Property completedDate() As SearchColumnDateField()
            Get
                Return Me.completedDateField
            End Get
            Set
                Me.completedDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("contact")>  _
        Public Property contact() As SearchColumnSelectField()
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("createdDate")>  _
        Public Property createdDate() As SearchColumnDateField()
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("endDate")>  _
        Public Property endDate() As SearchColumnDateField()
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnSelectField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' internalId and externalId are both select columns, so they carry the same column shape
        ''' as the other select columns.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("lastModifiedDate")>  _
        Public Property lastModifiedDate() As SearchColumnDateField()
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer writes these elements in the order the properties are declared. Moving a
        ''' property therefore moves its element within the row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("markdone")>  _
        Public Property markdone() As SearchColumnStringField()
            Get
                Return Me.markdoneField
            End Get
            Set
                Me.markdoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("message")>  _
        Public Property message() As SearchColumnStringField()
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("owner")>  _
        Public Property owner() As SearchColumnSelectField()
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("phone")>  _
        Public Property phone() As SearchColumnStringField()
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("priority")>  _
        Public Property priority() As SearchColumnEnumSelectField()
            Get
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("startDate")>  _
        Public Property startDate() As SearchColumnDateField()
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' startTime uses the date column type, the same as startDate. Any split between the two
        ''' values comes from the field contents, not from this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("startTime")>  _
        Public Property startTime() As SearchColumnDateField()
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("status")>  _
        Public Property status() As SearchColumnEnumSelectField()
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("title")>  _
        Public Property title() As SearchColumnStringField()
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("transaction")>  _
        Public Property transaction() As SearchColumnSelectField()
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItemAttribute, used without an XmlElement, wraps the whole array in one
        ''' customFieldList element, with each item written as a customField child in the core
        ''' namespace. For example, three items give one wrapper holding three customField elements.
        ''' IsNullable False means a Nothing entry in the array is skipped rather than written as an
        ''' xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                ' As with the other columns, assigning Nothing removes the wrapper element
                ' entirely on the next serialization. An empty array, by contrast, still writes an
                ' empty customFieldList element.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
End Namespace
