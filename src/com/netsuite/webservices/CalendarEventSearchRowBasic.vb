' Holds one calendar-event row returned by a search, as a plain container that XmlSerializer fills
' from and writes to SOAP XML. Each column is kept as an array of typed search-column objects,
' where one entry is one returned value and Nothing means the column was not returned. The
' serializer writes the inherited SearchRowBasic members first and then this class's properties in
' the order they are declared. Reordering the properties changes the order of the XML elements,
' which matters wherever the schema expects a fixed sequence. The accessors only store and hand
' back references, so there is no call order to keep.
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
    ''' XmlType places this type in the common schema namespace, so its elements are read and
    ''' written there unless a member names another namespace. DebuggerStepThrough makes the
    ''' debugger step over the accessors instead of into them.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CalendarEventSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Each backing field stays Nothing until a setter or the deserializer assigns it, and it
        ''' is never given a default array.
        ''' </summary>
        Private accessLevelField() As SearchColumnEnumSelectField
        
        Private attendeeField() As SearchColumnSelectField
        
        Private companyField() As SearchColumnSelectField
        
        ''' <summary>
        ''' Date-typed columns use SearchColumnDateField, unlike the time and start-date columns
        ''' below, which are string columns.
        ''' </summary>
        Private completedDateField() As SearchColumnDateField
        
        Private contactField() As SearchColumnSelectField
        
        Private createdDateField() As SearchColumnDateField
        
        Private endTimeField() As SearchColumnStringField
        
        Private externalIdField() As SearchColumnSelectField
        
        Private instanceEndField() As SearchColumnDateField
        
        Private instanceStartField() As SearchColumnDateField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private lastModifiedDateField() As SearchColumnDateField
        
        Private locationField() As SearchColumnStringField
        
        Private markdoneField() As SearchColumnStringField
        
        Private messageField() As SearchColumnStringField
        
        Private organizerField() As SearchColumnSelectField
        
        Private ownerField() As SearchColumnSelectField
        
        Private recurrenceField() As SearchColumnStringField
        
        Private resourceField() As SearchColumnSelectField
        
        Private responseField() As SearchColumnEnumSelectField
        
        Private startDateField() As SearchColumnStringField
        
        Private startTimeField() As SearchColumnStringField
        
        Private statusField() As SearchColumnEnumSelectField
        
        Private titleField() As SearchColumnStringField
        
        Private transactionField() As SearchColumnSelectField
        
        ''' <summary>
        ''' Holds the custom columns, which are written inside a wrapper element rather than as
        ''' loose siblings like the other fields.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' XmlElement on an array property makes the array unwrapped, so each entry becomes its own
        ''' accessLevel element with no enclosing element. On read, repeated accessLevel elements
        ''' are gathered into the array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("accessLevel")>  _
        Public Property accessLevel() As SearchColumnEnumSelectField()
            Get
                ' Returns the stored array itself, not a copy, so a caller that edits its entries
                ' changes this row.
                Return Me.accessLevelField
            End Get
            Set
                ' Replaces the whole array, and assigning Nothing drops every accessLevel element
                ' from the next serialized output.
                Me.accessLevelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attendee values are select references. A row with two attendees carries two entries
        ''' here, written as two sibling attendee elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("attendee")>  _
        Public Property attendee() As SearchColumnSelectField()
            Get
                Return Me.attendeeField
            End Get
            Set
                Me.attendeeField = value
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
        
        ''' <summary>
        ''' Uses the date column type, so each value is handled by SearchColumnDateField rather than
        ''' as text.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed as a string column, so the end time is carried as text and no date conversion
        ''' happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("endTime")>  _
        Public Property endTime() As SearchColumnStringField()
            Get
                Return Me.endTimeField
            End Get
            Set
                Me.endTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' externalId is a select column here, not a plain string, so its entries are select
        ''' references.
        ''' </summary>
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
        ''' instanceEnd and instanceStart are date columns, separate from the string-typed startTime
        ''' and endTime.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("instanceEnd")>  _
        Public Property instanceEnd() As SearchColumnDateField()
            Get
                Return Me.instanceEndField
            End Get
            Set
                Me.instanceEndField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("instanceStart")>  _
        Public Property instanceStart() As SearchColumnDateField()
            Get
                Return Me.instanceStartField
            End Get
            Set
                Me.instanceStartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with every property in this class, a null or empty array causes no internalId element
        ''' to be written.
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
        
        <System.Xml.Serialization.XmlElementAttribute("location")>  _
        Public Property location() As SearchColumnStringField()
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' markdone is carried as a string column, so any flag-like value arrives as text.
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
        
        <System.Xml.Serialization.XmlElementAttribute("organizer")>  _
        Public Property organizer() As SearchColumnSelectField()
            Get
                Return Me.organizerField
            End Get
            Set
                Me.organizerField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("recurrence")>  _
        Public Property recurrence() As SearchColumnStringField()
            Get
                Return Me.recurrenceField
            End Get
            Set
                Me.recurrenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("resource")>  _
        Public Property resource() As SearchColumnSelectField()
            Get
                Return Me.resourceField
            End Get
            Set
                Me.resourceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' response is an enum-select column, the same column type as accessLevel and status.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("response")>  _
        Public Property response() As SearchColumnEnumSelectField()
            Get
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although named as a date, startDate is a string column, so callers receive its value as
        ''' text and must parse it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("startDate")>  _
        Public Property startDate() As SearchColumnStringField()
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("startTime")>  _
        Public Property startTime() As SearchColumnStringField()
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' status is an enum-select column. Several status entries serialize as repeated status
        ''' elements in array order.
        ''' </summary>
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
        
        ''' <summary>
        ''' transaction is a select column holding references, written as one transaction element
        ''' per entry.
        ''' </summary>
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
        ''' XmlArrayItem without XmlElement makes this a wrapped array. A customFieldList element in
        ''' this class's namespace encloses one customField item per entry, and those items are
        ''' placed in the core namespace. IsNullable false means no xsi:nil marker is written for a
        ''' Nothing item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' Returns the same array reference the setter stored, so entries added to it by
                ' index appear in this row.
                Return Me.customFieldListField
            End Get
            Set
                ' Setting Nothing removes the whole customFieldList wrapper from output. An empty
                ' array still produces the wrapper element with no customField items.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
End Namespace
