' Declares XML-serializable classes, each holding one row of search results for a kind of record:
' location, account, department, bin and classification. Each class derives from SearchRowBasic
' and is placed in the common_2016_1 XML namespace. It keeps one private array per result column
' and exposes it through a property that only reads or writes that array. The XML serializer fills
' and reads these properties, so the attribute names decide how each row is written and read.
' Apart from the base constructor there is no logic, no checks and no state shared between the
' classes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over this class's members.
    ''' DesignerCategory("code") makes the designer open the file as plain code. XmlType puts the
    ''' row's XML type in the common_2016_1 namespace, which must match the namespace the service
    ''' uses for this row type or deserialization will not bind to it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class LocationSearchRowBasic
        Inherits Valtatia.Torbeno.com.netsuite.webservices.SearchRowBasic
        
        ''' <summary>
        ''' Every column is held as an array rather than a single value, so one row can carry
        ''' several values for the same column. Each value is written as a repeated element with the
        ''' column's name. A field left as Nothing produces no element.
        ''' </summary>
        Private address1Field() As SearchColumnStringField
        
        Private address2Field() As SearchColumnStringField
        
        Private address3Field() As SearchColumnStringField
        
        ''' <summary>
        ''' Boolean columns use SearchColumnBooleanField, string columns SearchColumnStringField,
        ''' and so on. The element type chosen for each array decides which XML type the serializer
        ''' expects for that column.
        ''' </summary>
        Private automaticLatLongSetupField() As SearchColumnBooleanField
        
        Private cityField() As SearchColumnStringField
        
        ''' <summary>
        ''' Country and time zone use the enum-select column type, while externalId, internalId and
        ''' subsidiary use the plain select type. Swapping one for the other changes the XML type
        ''' the serializer reads for the column.
        ''' </summary>
        Private countryField() As SearchColumnEnumSelectField
        
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private isOfficeField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' Latitude and longitude are double columns, so their values are read as numbers, not
        ''' strings.
        ''' </summary>
        Private latitudeField() As SearchColumnDoubleField
        
        Private longitudeField() As SearchColumnDoubleField
        
        Private makeInventoryAvailableField() As SearchColumnBooleanField
        
        Private makeInventoryAvailableStoreField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        Private nameNoHierarchyField() As SearchColumnStringField
        
        Private phoneField() As SearchColumnStringField
        
        Private stateField() As SearchColumnStringField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        Private timeZoneField() As SearchColumnEnumSelectField
        
        Private tranPrefixField() As SearchColumnStringField
        
        Private zipField() As SearchColumnStringField
        
        ''' <summary>
        ''' Unlike the named columns, custom fields are grouped under one wrapper element. The
        ''' attribute on the customFieldList property sets this up.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' XmlElement without an array wrapper maps each array entry to its own address1 element
        ''' directly inside the row. The getter returns the stored array itself and the setter keeps
        ''' the reference it is given, so changes to the array after assignment show up in the row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("address1")>  _
        Public Property address1() As SearchColumnStringField()
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("address2")>  _
        Public Property address2() As SearchColumnStringField()
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("address3")>  _
        Public Property address3() As SearchColumnStringField()
            Get
                Return Me.address3Field
            End Get
            Set
                Me.address3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other columns. The element name in the attribute, not the property
        ''' name, is what must match the incoming XML, so renaming the property alone is harmless
        ''' but changing the string is not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("automaticLatLongSetup")>  _
        Public Property automaticLatLongSetup() As SearchColumnBooleanField()
            Get
                Return Me.automaticLatLongSetupField
            End Get
            Set
                Me.automaticLatLongSetupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("city")>  _
        Public Property city() As SearchColumnStringField()
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("country")>  _
        Public Property country() As SearchColumnEnumSelectField()
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isOffice")>  _
        Public Property isOffice() As SearchColumnBooleanField()
            Get
                Return Me.isOfficeField
            End Get
            Set
                Me.isOfficeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter and setter pass the array straight through with no range check. Any latitude
        ''' values are stored exactly as received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("latitude")>  _
        Public Property latitude() As SearchColumnDoubleField()
            Get
                Return Me.latitudeField
            End Get
            Set
                Me.latitudeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("longitude")>  _
        Public Property longitude() As SearchColumnDoubleField()
            Get
                Return Me.longitudeField
            End Get
            Set
                Me.longitudeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("makeInventoryAvailable")>  _
        Public Property makeInventoryAvailable() As SearchColumnBooleanField()
            Get
                Return Me.makeInventoryAvailableField
            End Get
            Set
                Me.makeInventoryAvailableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("makeInventoryAvailableStore")>  _
        Public Property makeInventoryAvailableStore() As SearchColumnBooleanField()
            Get
                Return Me.makeInventoryAvailableStoreField
            End Get
            Set
                Me.makeInventoryAvailableStoreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' name and nameNoHierarchy are separate columns with separate element names. Each is
        ''' filled only from its own element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("nameNoHierarchy")>  _
        Public Property nameNoHierarchy() As SearchColumnStringField()
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("state")>  _
        Public Property state() As SearchColumnStringField()
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("timeZone")>  _
        Public Property timeZone() As SearchColumnEnumSelectField()
            Get
                Return Me.timeZoneField
            End Get
            Set
                Me.timeZoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("tranPrefix")>  _
        Public Property tranPrefix() As SearchColumnStringField()
            Get
                Return Me.tranPrefixField
            End Get
            Set
                Me.tranPrefixField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("zip")>  _
        Public Property zip() As SearchColumnStringField()
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem without XmlElement makes the serializer write a customFieldList wrapper
        ''' element whose children are customField elements. Those children are in the core_2016_1
        ''' namespace rather than the row's common namespace. With IsNullable false, a Nothing entry
        ''' in the array is not written as a nil customField element. A Nothing array writes no
        ''' wrapper at all, while an empty array writes an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one account search result row, with the same attribute setup and namespace as the
    ''' location row. Only the set of columns differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AccountSearchRowBasic
        Inherits Valtatia.Torbeno.com.netsuite.webservices.SearchRowBasic
        
        ''' <summary>
        ''' Balance is kept as double columns, so it follows the numeric handling of
        ''' SearchColumnDoubleField rather than a text form.
        ''' </summary>
        Private balanceField() As SearchColumnDoubleField
        
        ''' <summary>
        ''' cashFlowRateType, generalRateType and type use the enum-select column type.
        ''' category1099Misc, externalId, internalId and subsidiary use the plain select type.
        ''' </summary>
        Private cashFlowRateTypeField() As SearchColumnEnumSelectField
        
        Private category1099MiscField() As SearchColumnSelectField
        
        Private descriptionField() As SearchColumnStringField
        
        Private externalIdField() As SearchColumnSelectField
        
        Private generalRateTypeField() As SearchColumnEnumSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        Private numberField() As SearchColumnStringField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        Private typeField() As SearchColumnEnumSelectField
        
        ''' <summary>
        ''' Same wrapper layout as the other rows' custom fields, set by the attribute on
        ''' customFieldList below.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' Only runs the base constructor, so all column arrays start as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Each element named balance in the row becomes one entry of this array, in document
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("balance")>  _
        Public Property balance() As SearchColumnDoubleField()
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("cashFlowRateType")>  _
        Public Property cashFlowRateType() As SearchColumnEnumSelectField()
            Get
                Return Me.cashFlowRateTypeField
            End Get
            Set
                Me.cashFlowRateTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name keeps the digits exactly as written. The serializer matches it
        ''' character for character.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("category1099Misc")>  _
        Public Property category1099Misc() As SearchColumnSelectField()
            Get
                Return Me.category1099MiscField
            End Get
            Set
                Me.category1099MiscField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("description")>  _
        Public Property description() As SearchColumnStringField()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("generalRateType")>  _
        Public Property generalRateType() As SearchColumnEnumSelectField()
            Get
                Return Me.generalRateTypeField
            End Get
            Set
                Me.generalRateTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' number is a string column, so its values arrive as text even though the name suggests a
        ''' numeric value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("number")>  _
        Public Property number() As SearchColumnStringField()
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets let the reserved word Type serve as the property name. The XmlElement
        ''' attribute still maps it to the lowercase type element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("type")>  _
        Public Property [type]() As SearchColumnEnumSelectField()
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes a customFieldList wrapper with customField children in the core namespace.
        ''' Nothing entries are not emitted as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one department search result row. It has the same seven columns, types and element
    ''' names as the classification row further down, and changes to one are not carried to the
    ''' other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class DepartmentSearchRowBasic
        Inherits Valtatia.Torbeno.com.netsuite.webservices.SearchRowBasic
        
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        ''' <summary>
        ''' A separate string column from name, read only from the nameNoHierarchy element.
        ''' </summary>
        Private nameNoHierarchyField() As SearchColumnStringField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' Delegates to the base constructor only. All columns begin as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' externalId and internalId are select columns here, the same as in the other rows, so the
        ''' same handling applies across record types.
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
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("nameNoHierarchy")>  _
        Public Property nameNoHierarchy() As SearchColumnStringField()
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subsidiary is an array, so a row can list more than one subsidiary value. Each one
        ''' becomes its own subsidiary element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same custom field wrapper as the other rows, with customField items in the core
        ''' namespace and null items not written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one bin search result row, with fewer columns than the other rows and no externalId
    ''' column.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class BinSearchRowBasic
        Inherits Valtatia.Torbeno.com.netsuite.webservices.SearchRowBasic
        
        Private binNumberField() As SearchColumnStringField
        
        ''' <summary>
        ''' The inactive flag here uses the element name inactive, not isInactive as in the other
        ''' rows. Code that handles rows generically has to treat this column separately.
        ''' </summary>
        Private inactiveField() As SearchColumnBooleanField
        
        Private internalIdField() As SearchColumnSelectField
        
        ''' <summary>
        ''' Location is a string column in this row, not a select column. Its values are therefore
        ''' plain text rather than select-field references.
        ''' </summary>
        Private locationField() As SearchColumnStringField
        
        Private memoField() As SearchColumnStringField
        
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' Calls only the base constructor. Every column array stays Nothing until assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Each binNumber element becomes one array entry. With no elements, the field stays as it
        ''' was.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("binNumber")>  _
        Public Property binNumber() As SearchColumnStringField()
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps to the inactive element. Renaming the attribute string to match the other rows
        ''' would stop existing inactive values from being read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("inactive")>  _
        Public Property inactive() As SearchColumnBooleanField()
            Get
                Return Me.inactiveField
            End Get
            Set
                Me.inactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stores and returns the array reference without copying or validating it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("location")>  _
        Public Property location() As SearchColumnStringField()
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("memo")>  _
        Public Property memo() As SearchColumnStringField()
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper form as the other rows' custom fields, with customField items in the
        ''' core_2016_1 namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one classification search result row. It has the same columns, column types and
    ''' element names as the department row above, and differs only in the class name that the
    ''' serializer maps.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class ClassificationSearchRowBasic
        Inherits Valtatia.Torbeno.com.netsuite.webservices.SearchRowBasic
        
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        Private nameNoHierarchyField() As SearchColumnStringField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' Runs the base constructor only. The columns start as Nothing, so callers must check for
        ''' Nothing before indexing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' A Nothing array writes no externalId element. An empty array writes nothing either, so
        ''' the two cannot be told apart in the output.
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
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Name and nameNoHierarchy are filled independently. Setting one never changes the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("nameNoHierarchy")>  _
        Public Property nameNoHierarchy() As SearchColumnStringField()
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each subsidiary value in the array is written as its own subsidiary element inside the
        ''' row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes a customFieldList wrapper only when the array is not Nothing. Its customField
        ''' items are in the core namespace, and Nothing entries are skipped rather than written as
        ''' nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
End Namespace
