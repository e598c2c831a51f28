' Defines data classes that XmlSerializer maps to and from the SOAP messages of a web service: a
' token authentication header, record references, filters and results for a deleted-record query,
' status reporting, and an asynchronous initialize-list result. Each class only holds private
' fields behind get/set properties. The attributes on classes and properties decide element names,
' namespaces, whether a value becomes an XML attribute, element or text, and which derived types
' may appear. Most value-typed members have a companion Boolean ending in Specified, which the
' serializer checks before writing the value and sets when it reads one. GetDeletedResult,
' ReadResponseList and ReadResponse all share Status and StatusDetail to report success and
' errors.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Inheriting SoapHeader lets an instance travel in the SOAP header rather than the body.
    ''' XmlRoot names that header element tokenPassport in the messages namespace, while XmlType
    ''' places the class's content in the core namespace. DebuggerStepThrough makes the debugger
    ''' step over the accessors here and in the other classes. DesignerCategory("code") makes the
    ''' class open in code view rather than a designer.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlRootAttribute("tokenPassport", Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class TokenPassport
        Inherits System.Web.Services.Protocols.SoapHeader

        ''' <summary>
        ''' The String fields start as Nothing, and XmlSerializer writes no element for a Nothing
        ''' string, so an unset credential is simply absent from the header.
        ''' </summary>
        Private accountField As String

        Private consumerKeyField As String

        Private tokenField As String

        Private nonceField As String

        ''' <summary>
        ''' Long has no Specified companion, so the timestamp element is always written; if it is
        ''' never assigned, it is written as 0.
        ''' </summary>
        Private timestampField As Long

        ''' <summary>
        ''' Serialized as a child element named signature whose layout comes from
        ''' TokenPassportSignature: an algorithm attribute plus the signature text.
        ''' </summary>
        Private signatureField As TokenPassportSignature

        Public Property account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property

        Public Property consumerKey() As String
            Get
                Return Me.consumerKeyField
            End Get
            Set
                Me.consumerKeyField = value
            End Set
        End Property

        Public Property token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property

        Public Property nonce() As String
            Get
                Return Me.nonceField
            End Get
            Set
                Me.nonceField = value
            End Set
        End Property

        Public Property timestamp() As Long
            Get
                Return Me.timestampField
            End Get
            Set
                Me.timestampField = value
            End Set
        End Property

        Public Property signature() As TokenPassportSignature
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one text value tagged with an algorithm name. For example, with algorithm "A" and
    ''' Value "xyz", the signature property of TokenPassport serializes as &lt;signature
    ''' algorithm="A"&gt;xyz&lt;/signature&gt;.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class TokenPassportSignature

        Private algorithmField As String

        Private valueField As String

        ''' <summary>
        ''' XmlAttribute puts the algorithm on the element itself; if it is Nothing, the attribute
        ''' is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property algorithm() As String
            Get
                Return Me.algorithmField
            End Get
            Set
                Me.algorithmField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText makes this string the whole text content of the element, so this class can hold
        ''' no other child elements. If it is Nothing, the element is written with no content.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry of a deleted-record result: when the deletion happened and a reference to the
    ''' record that was removed.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class DeletedRecord

        Private deletedDateField As Date

        ''' <summary>
        ''' Companion flag for deletedDateField. Date is a value type that can't be Nothing, so this
        ''' flag alone records whether a date is present.
        ''' </summary>
        Private deletedDateFieldSpecified As Boolean

        ''' <summary>
        ''' Declared as the abstract BaseRef, so the object held here is always a concrete subclass.
        ''' The serializer picks the subclass from xsi:type when reading and writes xsi:type when
        ''' writing. A subclass not listed in BaseRef's XmlInclude attributes makes serialization
        ''' throw.
        ''' </summary>
        Private recordField As BaseRef

        Public Property deletedDate() As Date
            Get
                Return Me.deletedDateField
            End Get
            Set
                Me.deletedDateField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer links it to deletedDate by
        ''' name: when it is False, the date is not written even if it was set, and after reading it
        ''' is True only if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property deletedDateSpecified() As Boolean
            Get
                Return Me.deletedDateFieldSpecified
            End Get
            Set
                Me.deletedDateFieldSpecified = value
            End Set
        End Property

        Public Property record() As BaseRef
            Get
                Return Me.recordField
            End Get
            Set
                Me.recordField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Abstract base for every reference type listed in its XmlInclude attributes. Those attributes
    ''' let fields typed BaseRef carry any of the six subclasses. The subclasses carry their
    ''' identifiers as XML attributes, and this base supplies the one shared child element, name.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomizationRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RecordRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomTransactionRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InitializeRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InitializeAuxRef)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public MustInherit Class BaseRef

        Private nameField As String

        ''' <summary>
        ''' The only element-valued member of a reference; subclasses add attributes alongside it.
        ''' </summary>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A reference made entirely of optional XML attributes plus the inherited name element. With
    ''' internalId "12" and typeId "3", the element carries internalId="12" typeId="3", and the
    ''' Nothing externalId and scriptId attributes are left out.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class CustomTransactionRef
        Inherits BaseRef

        Private internalIdField As String

        Private externalIdField As String

        Private typeIdField As String

        Private scriptIdField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property typeId() As String
            Get
                Return Me.typeIdField
            End Get
            Set
                Me.typeIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same members as CustomTransactionRef but a separate type. The xsi:type written for each
    ''' keeps the two apart in XML, and a change to one class leaves the other unchanged.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class CustomRecordRef
        Inherits BaseRef

        Private internalIdField As String

        Private externalIdField As String

        Private typeIdField As String

        Private scriptIdField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property typeId() As String
            Get
                Return Me.typeIdField
            End Get
            Set
                Me.typeIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete reference that identifies its target by id attributes and an optional RecordType.
    ''' Its own XmlInclude of CustomizationRef allows a member typed RecordRef to hold that subclass
    ''' too.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomizationRef)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class RecordRef
        Inherits BaseRef

        Private internalIdField As String

        Private externalIdField As String

        ''' <summary>
        ''' Enum value written as the type attribute; until assigned it holds the enum's default
        ''' value.
        ''' </summary>
        Private typeField As RecordType

        ''' <summary>
        ''' The type attribute is written only when this flag is True, because an enum field always
        ''' holds some value and the serializer can't otherwise tell that it was left unset.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as the XML attribute named type; it is omitted on output whenever typeSpecified
        ''' is False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property type() As RecordType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property typeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Extends RecordRef with a scriptId attribute, so it serializes with internalId, externalId,
    ''' type and scriptId attributes plus the name element.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class CustomizationRef
        Inherits RecordRef

        Private scriptIdField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response body of a deleted-record query: overall status, paging counters, and the page of
    ''' deleted records. Each Integer counter has its own Specified flag. A counter missing from the
    ''' response reads as 0 with its flag False, so the flag is the only way to tell "absent" from a
    ''' real 0.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThrough()>  _
    Public Class GetDeletedResult

        ''' <summary>
        ''' Shared Status type, so success and error details are read the same way here as in
        ''' ReadResponseList and ReadResponse.
        ''' </summary>
        Private statusField As Status

        Private totalRecordsField As Integer

        Private totalRecordsFieldSpecified As Boolean

        Private pageSizeField As Integer

        Private pageSizeFieldSpecified As Boolean

        Private totalPagesField As Integer

        Private totalPagesFieldSpecified As Boolean

        Private pageIndexField As Integer

        Private pageIndexFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing until set or read; on reading, it stays Nothing if the deletedRecordList element
        ''' is absent.
        ''' </summary>
        Private deletedRecordListField() As DeletedRecord

        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property

        Public Property pageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageSizeSpecified() As Boolean
            Get
                Return Me.pageSizeFieldSpecified
            End Get
            Set
                Me.pageSizeFieldSpecified = value
            End Set
        End Property

        Public Property totalPages() As Integer
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalPagesSpecified() As Boolean
            Get
                Return Me.totalPagesFieldSpecified
            End Get
            Set
                Me.totalPagesFieldSpecified = value
            End Set
        End Property

        Public Property pageIndex() As Integer
            Get
                Return Me.pageIndexField
            End Get
            Set
                Me.pageIndexField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageIndexSpecified() As Boolean
            Get
                Return Me.pageIndexFieldSpecified
            End Get
            Set
                Me.pageIndexFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem gives a wrapper element deletedRecordList holding one deletedRecord child
        ''' per array entry. With IsNullable False, entries that are Nothing are left out rather
        ''' than written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("deletedRecord", IsNullable:=false)>  _
        Public Property deletedRecordList() As DeletedRecord()
            Get
                Return Me.deletedRecordListField
            End Get
            Set
                Me.deletedRecordListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Outcome of an operation: a success flag attribute and zero or more detail entries.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class Status

        Private statusDetailField() As StatusDetail

        Private isSuccessField As Boolean

        Private isSuccessFieldSpecified As Boolean

        ''' <summary>
        ''' XmlElement on an array flattens it: each entry becomes a repeated statusDetail element
        ''' directly inside the status element, with no wrapper. With no such elements, the property
        ''' stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("statusDetail")>  _
        Public Property statusDetail() As StatusDetail()
            Get
                Return Me.statusDetailField
            End Get
            Set
                Me.statusDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as the isSuccess attribute only when isSuccessSpecified is True. On reading, a
        ''' missing attribute leaves False here, the same as a reported failure, so check
        ''' isSuccessSpecified to tell the two apart.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property isSuccess() As Boolean
            Get
                Return Me.isSuccessField
            End Get
            Set
                Me.isSuccessField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isSuccessSpecified() As Boolean
            Get
                Return Me.isSuccessFieldSpecified
            End Get
            Set
                Me.isSuccessFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One message inside a Status: a code, human-readable text, and a severity type attribute.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class StatusDetail

        ''' <summary>
        ''' The code has no Specified companion, so this enum element is always written, using its
        ''' default value if unassigned.
        ''' </summary>
        Private codeField As StatusDetailCodeType

        Private messageField As String

        ''' <summary>
        ''' Initialized to ERROR to match the DefaultValue attribute on type. The serializer omits
        ''' the attribute when the value equals ERROR, and on reading an absent attribute leaves
        ''' this initial ERROR in place. Without the initializer, an absent attribute would read as
        ''' the enum's zero value while ERROR was still being omitted on output.
        ''' </summary>
        Private typeField As StatusDetailType = StatusDetailType.[ERROR]

        Public Property code() As StatusDetailCodeType
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property

        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property

        ''' <summary>
        ''' Because of DefaultValue, an explicit type of ERROR is never written; only other
        ''' severities appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(StatusDetailType.[ERROR])>  _
        Public Property type() As StatusDetailType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Criteria for a deleted-record query: a date condition, a multi-select on record type, and a
    ''' script id string match. Each criterion is a reference, and one left as Nothing is not
    ''' written.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class GetDeletedFilter

        Private deletedDateField As SearchDateField

        Private typeField As SearchEnumMultiSelectField

        Private scriptIdField As SearchStringField

        Public Property deletedDate() As SearchDateField
            Get
                Return Me.deletedDateField
            End Get
            Set
                Me.deletedDateField = value
            End Set
        End Property

        Public Property type() As SearchEnumMultiSelectField
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        Public Property scriptId() As SearchStringField
            Get
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Date search criterion that takes either a predefined date value or explicit dates, plus an
    ''' operator. Every member is a value type with its own Specified flag, so only the parts whose
    ''' flags are True appear in the XML.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchDateField

        ''' <summary>
        ''' Enum field whose value is sent only when predefinedSearchValueSpecified is True.
        ''' </summary>
        Private predefinedSearchValueField As SearchDate

        Private predefinedSearchValueFieldSpecified As Boolean

        Private searchValueField As Date

        Private searchValueFieldSpecified As Boolean

        ''' <summary>
        ''' Second date of the criterion, paired with its own Specified flag; it is not written
        ''' unless searchValue2Specified is True.
        ''' </summary>
        Private searchValue2Field As Date

        Private searchValue2FieldSpecified As Boolean

        ''' <summary>
        ''' Holds the comparison operator; it is written only when operatorSpecified is True.
        ''' </summary>
        Private operatorField As SearchDateFieldOperator

        Private operatorFieldSpecified As Boolean

        Public Property predefinedSearchValue() As SearchDate
            Get
                Return Me.predefinedSearchValueField
            End Get
            Set
                Me.predefinedSearchValueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property predefinedSearchValueSpecified() As Boolean
            Get
                Return Me.predefinedSearchValueFieldSpecified
            End Get
            Set
                Me.predefinedSearchValueFieldSpecified = value
            End Set
        End Property

        Public Property searchValue() As Date
            Get
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                Return Me.searchValueFieldSpecified
            End Get
            Set
                Me.searchValueFieldSpecified = value
            End Set
        End Property

        Public Property searchValue2() As Date
            Get
                Return Me.searchValue2Field
            End Get
            Set
                Me.searchValue2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValue2Specified() As Boolean
            Get
                Return Me.searchValue2FieldSpecified
            End Get
            Set
                Me.searchValue2FieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets are needed because Operator is a reserved word in Visual Basic; the XML
        ''' attribute name is still operator.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchDateFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Criterion that matches a set of enum values given as strings, combined under one operator
    ''' attribute.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchEnumMultiSelectField

        Private searchValueField() As String

        Private operatorField As SearchEnumMultiSelectFieldOperator

        Private operatorFieldSpecified As Boolean

        ''' <summary>
        ''' XmlElement flattens the array, so the values {"a", "b"} become two consecutive
        ''' searchValue elements with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("searchValue")>  _
        Public Property searchValue() As String()
            Get
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchEnumMultiSelectFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Criterion that matches one string value under an operator given as an XML attribute.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchStringField

        Private searchValueField As String

        Private operatorField As SearchStringFieldOperator

        Private operatorFieldSpecified As Boolean

        ''' <summary>
        ''' Plain string element; when it is Nothing, no searchValue element is written.
        ''' </summary>
        Public Property searchValue() As String
            Get
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchStringFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Empty abstract base in the messages namespace. Its XmlInclude attributes name the seven
    ''' asynchronous result types, so a member typed AsyncResult can carry any of them, chosen by
    ''' xsi:type.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncInitializeListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncSearchResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncUpdateListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncUpsertListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncDeleteListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncAddListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncGetListResult))>  _
    Public MustInherit Class AsyncResult
    End Class

    ''' <summary>
    ''' Asynchronous result for an initialize-list request; its whole payload is one
    ''' ReadResponseList.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AsyncInitializeListResult
        Inherits AsyncResult

        Private readResponseListField As ReadResponseList

        Public Property readResponseList() As ReadResponseList
            Get
                Return Me.readResponseListField
            End Get
            Set
                Me.readResponseListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Batch of read results: one overall status plus one ReadResponse per item.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class ReadResponseList

        Private statusField As Status

        Private readResponseField() As ReadResponse

        ''' <summary>
        ''' The class belongs to the messages namespace, but Status belongs to the core namespace.
        ''' Overriding the element namespace writes and expects the status element qualified with
        ''' the core namespace; without it, the element would be placed in the messages namespace
        ''' and would not match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array: each entry is a repeated readResponse element directly inside the list.
        ''' It stays Nothing when no such element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("readResponse")>  _
        Public Property readResponse() As ReadResponse()
            Get
                Return Me.readResponseField
            End Get
            Set
                Me.readResponseField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result for a single item: its own status and the record that was read.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class ReadResponse

        Private statusField As Status

        Private recordField As Record

        ''' <summary>
        ''' The same core-namespace override as in ReadResponseList, so status elements are
        ''' qualified the same way in both places.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' No namespace override, so the record element is written in this class's messages
        ''' namespace.
        ''' </summary>
        Public Property record() As Record
            Get
                Return Me.recordField
            End Get
            Set
                Me.recordField = value
            End Set
        End Property
    End Class

End Namespace
