' Defines the data shapes that the .NET XmlSerializer writes to and reads from XML for four
' accounting list records (Location, Classification, Department and ExpenseCategory) and for two
' wrapper lists whose replaceAll attribute starts as true. Every property simply reads or writes
' one private backing field, so all XML behaviour comes from the serialization attributes and the
' two constructors. Value-type members each have a companion ...Specified flag that the serializer
' checks before writing the element. Reference-type members are written only when they are not
' Nothing. A caller who sets a value without setting its flag changes only the local object.
Imports Valtatia.Torbeno.com.netsuite.webservices
Namespace com.netsuite.webservices
''' <summary>
''' Maps a location record to XML in the accounting lists namespace given in XmlType, so its child
''' elements are qualified by that namespace. DebuggerStepThrough makes the debugger step over these
''' accessors, and DesignerCategory code stops design tools from treating the class as a component.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
Public Class Location
    Inherits Record

    ''' <summary>
    ''' Reference-type field with no flag: when it is Nothing the serializer writes no name element,
    ''' and it stays Nothing after reading XML that lacks one.
    ''' </summary>
    Private nameField As String
    Private parentField As RecordRef
    ''' <summary>
    ''' A Boolean cannot be Nothing, so False here is ambiguous on its own. The paired flag below
    ''' tells the serializer whether to send it at all.
    ''' </summary>
    Private includeChildrenField As Boolean
    ''' <summary>
    ''' Example: includeChildren = True with this flag still False writes no element. Setting both
    ''' to True writes the element with value true. When reading XML that contains the element, the
    ''' serializer sets the flag to True.
    ''' </summary>
    Private includeChildrenFieldSpecified As Boolean
    ''' <summary>
    ''' Null array means no subsidiaryList wrapper element is written. An empty array writes the
    ''' wrapper with no recordRef children, which is a different message from omitting the list.
    ''' </summary>
    Private subsidiaryListField() As RecordRef
    Private isInactiveField As Boolean
    Private isInactiveFieldSpecified As Boolean
    Private tranPrefixField As String
    ''' <summary>
    ''' Address is a reference type, so mainAddress and returnAddress are omitted whenever they are
    ''' Nothing and need no flag.
    ''' </summary>
    Private mainAddressField As Address
    Private returnAddressField As Address
    ''' <summary>
    ''' The enum always holds some value (its zero member by default), so the flag on the next line
    ''' decides whether the time zone is sent.
    ''' </summary>
    Private timeZoneField As LocationTimeZone
    Private timeZoneFieldSpecified As Boolean
    ''' <summary>
    ''' Same value-plus-flag pairing as includeChildren. Without the flag a False setting could not
    ''' be told apart from "not supplied".
    ''' </summary>
    Private automaticLatLongSetupField As Boolean
    Private automaticLatLongSetupFieldSpecified As Boolean
    ''' <summary>
    ''' Latitude 0.0 is a real coordinate, so the flag below separates it from an unset value.
    ''' Example: latitude = 0 with latitudeSpecified False sends nothing, and with it True sends 0.
    ''' </summary>
    Private latitudeField As Double
    Private latitudeFieldSpecified As Boolean
    ''' <summary>
    ''' Longitude follows the same rule as latitude: its value is written only when
    ''' longitudeFieldSpecified is True.
    ''' </summary>
    Private longitudeField As Double
    Private longitudeFieldSpecified As Boolean
    Private logoField As RecordRef
    ''' <summary>
    ''' Two separate Boolean-and-flag pairs; each flag controls only its own element, so setting one
    ''' does not send the other.
    ''' </summary>
    Private makeInventoryAvailableField As Boolean
    Private makeInventoryAvailableFieldSpecified As Boolean
    Private makeInventoryAvailableStoreField As Boolean
    Private makeInventoryAvailableStoreFieldSpecified As Boolean
    ''' <summary>
    ''' Holds a wrapper object rather than an array, so it is written as one element whose content
    ''' comes from the ClassTranslationList type. It is omitted when Nothing.
    ''' </summary>
    Private classTranslationListField As ClassTranslationList
    ''' <summary>
    ''' Custom field values travel as customField items under a customFieldList wrapper; null omits
    ''' the wrapper entirely.
    ''' </summary>
    Private customFieldListField() As CustomFieldRef
    ''' <summary>
    ''' The two identifiers are written as XML attributes on the record element rather than as child
    ''' elements. See the properties further down.
    ''' </summary>
    Private internalIdField As String
    Private externalIdField As String

    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            ' Plain store with no validation; any string, including Nothing or empty, is accepted
            ' and serialized as is.
            Me.nameField = value
        End Set
    End Property

    Public Property parent() As RecordRef
        Get
            Return Me.parentField
        End Get
        Set(ByVal value As RecordRef)
            Me.parentField = value
        End Set
    End Property

    Public Property includeChildren() As Boolean
        Get
            Return Me.includeChildrenField
        End Get
        Set(ByVal value As Boolean)
            Me.includeChildrenField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still uses it by the
    ''' Specified naming convention to decide whether includeChildren is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property includeChildrenSpecified() As Boolean
        Get
            Return Me.includeChildrenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.includeChildrenFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each array entry becomes a recordRef element in the core platform namespace inside the
    ''' subsidiaryList wrapper. IsNullable False means Nothing entries are not written as nil
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("recordRef", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)> _
    Public Property subsidiaryList() As RecordRef()
        Get
            Return Me.subsidiaryListField
        End Get
        Set(ByVal value As RecordRef())
            Me.subsidiaryListField = value
        End Set
    End Property

    Public Property isInactive() As Boolean
        Get
            Return Me.isInactiveField
        End Get
        Set(ByVal value As Boolean)
            Me.isInactiveField = value
        End Set
    End Property

    ''' <summary>
    ''' Controls isInactive only. For example, to mark a location active the caller sets isInactive
    ''' False and this flag True, otherwise nothing is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property isInactiveSpecified() As Boolean
        Get
            Return Me.isInactiveFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isInactiveFieldSpecified = value
        End Set
    End Property

    Public Property tranPrefix() As String
        Get
            Return Me.tranPrefixField
        End Get
        Set(ByVal value As String)
            Me.tranPrefixField = value
        End Set
    End Property

    Public Property mainAddress() As Address
        Get
            Return Me.mainAddressField
        End Get
        Set(ByVal value As Address)
            Me.mainAddressField = value
        End Set
    End Property

    Public Property returnAddress() As Address
        Get
            Return Me.returnAddressField
        End Get
        Set(ByVal value As Address)
            Me.returnAddressField = value
        End Set
    End Property

    ''' <summary>
    ''' Reading XML with an unknown time-zone name makes the serializer throw, because the value
    ''' must match a LocationTimeZone member.
    ''' </summary>
    Public Property timeZone() As LocationTimeZone
        Get
            Return Me.timeZoneField
        End Get
        Set(ByVal value As LocationTimeZone)
            Me.timeZoneField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be True for timeZone to be written, even when the chosen zone is the enum's default
    ''' member.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property timeZoneSpecified() As Boolean
        Get
            Return Me.timeZoneFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.timeZoneFieldSpecified = value
        End Set
    End Property

    Public Property automaticLatLongSetup() As Boolean
        Get
            Return Me.automaticLatLongSetupField
        End Get
        Set(ByVal value As Boolean)
            Me.automaticLatLongSetupField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property automaticLatLongSetupSpecified() As Boolean
        Get
            Return Me.automaticLatLongSetupFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.automaticLatLongSetupFieldSpecified = value
        End Set
    End Property

    Public Property latitude() As Double
        Get
            Return Me.latitudeField
        End Get
        Set(ByVal value As Double)
            Me.latitudeField = value
        End Set
    End Property

    ''' <summary>
    ''' Set True whenever latitude carries a value the caller means to send, including zero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property latitudeSpecified() As Boolean
        Get
            Return Me.latitudeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.latitudeFieldSpecified = value
        End Set
    End Property

    Public Property longitude() As Double
        Get
            Return Me.longitudeField
        End Get
        Set(ByVal value As Double)
            Me.longitudeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property longitudeSpecified() As Boolean
        Get
            Return Me.longitudeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.longitudeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' RecordRef reference, omitted when Nothing like parent above.
    ''' </summary>
    Public Property logo() As RecordRef
        Get
            Return Me.logoField
        End Get
        Set(ByVal value As RecordRef)
            Me.logoField = value
        End Set
    End Property

    Public Property makeInventoryAvailable() As Boolean
        Get
            Return Me.makeInventoryAvailableField
        End Get
        Set(ByVal value As Boolean)
            Me.makeInventoryAvailableField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property makeInventoryAvailableSpecified() As Boolean
        Get
            Return Me.makeInventoryAvailableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.makeInventoryAvailableFieldSpecified = value
        End Set
    End Property

    Public Property makeInventoryAvailableStore() As Boolean
        Get
            Return Me.makeInventoryAvailableStoreField
        End Get
        Set(ByVal value As Boolean)
            Me.makeInventoryAvailableStoreField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property makeInventoryAvailableStoreSpecified() As Boolean
        Get
            Return Me.makeInventoryAvailableStoreFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.makeInventoryAvailableStoreFieldSpecified = value
        End Set
    End Property

    Public Property classTranslationList() As ClassTranslationList
        Get
            Return Me.classTranslationListField
        End Get
        Set(ByVal value As ClassTranslationList)
            Me.classTranslationListField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper and item rules as subsidiaryList, but the items are named customField.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)> _
    Public Property customFieldList() As CustomFieldRef()
        Get
            Return Me.customFieldListField
        End Get
        Set(ByVal value As CustomFieldRef())
            Me.customFieldListField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlAttribute writes internalId as an attribute of the record element. When the string is
    ''' Nothing the attribute is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property internalId() As String
        Get
            Return Me.internalIdField
        End Get
        Set(ByVal value As String)
            Me.internalIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Written the same way as internalId. Either, both or neither attribute may appear, since
    ''' nothing here checks them.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property externalId() As String
        Get
            Return Me.externalIdField
        End Get
        Set(ByVal value As String)
            Me.externalIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Classification record in the same accounting lists namespace as Location. Its members repeat
''' Location's hierarchy, status, translation, subsidiary and custom-field members with the same XML
''' rules.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class Classification
    Inherits Record

    ''' <summary>
    ''' Field set is identical to Department's. Both have only two value-type pairs (includeChildren
    ''' and isInactive); everything else is omitted when Nothing.
    ''' </summary>
    Private nameField As String
    Private includeChildrenField As Boolean
    Private includeChildrenFieldSpecified As Boolean
    Private parentField As RecordRef
    Private isInactiveField As Boolean
    Private isInactiveFieldSpecified As Boolean
    Private classTranslationListField As ClassTranslationList
    Private subsidiaryListField() As RecordRef
    Private customFieldListField() As CustomFieldRef
    Private internalIdField As String
    Private externalIdField As String

    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property includeChildren() As Boolean
        Get
            Return Me.includeChildrenField
        End Get
        Set(ByVal value As Boolean)
            Me.includeChildrenField = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer writes includeChildren only when this flag is True and sets it True when the
    ''' element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property includeChildrenSpecified() As Boolean
        Get
            Return Me.includeChildrenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.includeChildrenFieldSpecified = value
        End Set
    End Property

    Public Property parent() As RecordRef
        Get
            Return Me.parentField
        End Get
        Set(ByVal value As RecordRef)
            Me.parentField = value
        End Set
    End Property

    Public Property isInactive() As Boolean
        Get
            Return Me.isInactiveField
        End Get
        Set(ByVal value As Boolean)
            Me.isInactiveField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property isInactiveSpecified() As Boolean
        Get
            Return Me.isInactiveFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isInactiveFieldSpecified = value
        End Set
    End Property

    Public Property classTranslationList() As ClassTranslationList
        Get
            Return Me.classTranslationListField
        End Get
        Set(ByVal value As ClassTranslationList)
            Me.classTranslationListField = value
        End Set
    End Property

    ''' <summary>
    ''' recordRef items in the core namespace inside a subsidiaryList wrapper. Null sends no
    ''' wrapper, and an empty array sends an empty one.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("recordRef", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)> _
    Public Property subsidiaryList() As RecordRef()
        Get
            Return Me.subsidiaryListField
        End Get
        Set(ByVal value As RecordRef())
            Me.subsidiaryListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)> _
    Public Property customFieldList() As CustomFieldRef()
        Get
            Return Me.customFieldListField
        End Get
        Set(ByVal value As CustomFieldRef())
            Me.customFieldListField = value
        End Set
    End Property

    ''' <summary>
    ''' Attribute, not element; omitted when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property internalId() As String
        Get
            Return Me.internalIdField
        End Get
        Set(ByVal value As String)
            Me.internalIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property externalId() As String
        Get
            Return Me.externalIdField
        End Get
        Set(ByVal value As String)
            Me.externalIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Department record with exactly the same members and XML mapping as Classification, so a change
''' to one usually needs matching in the other to keep them parallel.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class Department
    Inherits Record

    Private nameField As String
    Private includeChildrenField As Boolean
    Private includeChildrenFieldSpecified As Boolean
    Private parentField As RecordRef
    Private isInactiveField As Boolean
    Private isInactiveFieldSpecified As Boolean
    Private classTranslationListField As ClassTranslationList
    Private subsidiaryListField() As RecordRef
    Private customFieldListField() As CustomFieldRef
    Private internalIdField As String
    ''' <summary>
    ''' Like internalIdField, written as an attribute by its property.
    ''' </summary>
    Private externalIdField As String

    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property includeChildren() As Boolean
        Get
            Return Me.includeChildrenField
        End Get
        Set(ByVal value As Boolean)
            Me.includeChildrenField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property includeChildrenSpecified() As Boolean
        Get
            Return Me.includeChildrenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.includeChildrenFieldSpecified = value
        End Set
    End Property

    Public Property parent() As RecordRef
        Get
            Return Me.parentField
        End Get
        Set(ByVal value As RecordRef)
            Me.parentField = value
        End Set
    End Property

    Public Property isInactive() As Boolean
        Get
            Return Me.isInactiveField
        End Get
        Set(ByVal value As Boolean)
            Me.isInactiveField = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with isInactive: the value reaches the XML only when this is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property isInactiveSpecified() As Boolean
        Get
            Return Me.isInactiveFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isInactiveFieldSpecified = value
        End Set
    End Property

    Public Property classTranslationList() As ClassTranslationList
        Get
            Return Me.classTranslationListField
        End Get
        Set(ByVal value As ClassTranslationList)
            Me.classTranslationListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("recordRef", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)> _
    Public Property subsidiaryList() As RecordRef()
        Get
            Return Me.subsidiaryListField
        End Get
        Set(ByVal value As RecordRef())
            Me.subsidiaryListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)> _
    Public Property customFieldList() As CustomFieldRef()
        Get
            Return Me.customFieldListField
        End Get
        Set(ByVal value As CustomFieldRef())
            Me.customFieldListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property internalId() As String
        Get
            Return Me.internalIdField
        End Get
        Set(ByVal value As String)
            Me.internalIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property externalId() As String
        Get
            Return Me.externalIdField
        End Get
        Set(ByVal value As String)
            Me.externalIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper list in the accounting namespace whose items are typed as ClassTranslation, plus a
''' replaceAll attribute. None of the record classes shown reference this type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AccountTranslationList

    ''' <summary>
    ''' Translations are held as ClassTranslation objects. A null array writes no translation
    ''' elements.
    ''' </summary>
    Private translationField() As ClassTranslation
    Private replaceAllField As Boolean

    ''' <summary>
    ''' Starts replaceAll at True so it matches the DefaultValue(True) declared on the property. An
    ''' object that is never touched then serializes without the attribute, and XML that lacks the
    ''' attribute reads back as True.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.replaceAllField = True
    End Sub

    ''' <summary>
    ''' XmlElement without XmlArray flattens the array: each item is written directly as a repeated
    ''' translation element with no wrapper. For example, two items give two sibling translation
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("translation")> _
    Public Property translation() As ClassTranslation()
        Get
            Return Me.translationField
        End Get
        Set(ByVal value As ClassTranslation())
            Me.translationField = value
        End Set
    End Property

    ''' <summary>
    ''' Because of DefaultValue(True), the serializer writes the replaceAll attribute only when it
    ''' is False. Setting it False is the only way to make the attribute appear.
    ''' </summary>
    <System.ComponentModel.DefaultValueAttribute(True), _
     System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property replaceAll() As Boolean
        Get
            Return Me.replaceAllField
        End Get
        Set(ByVal value As Boolean)
            Me.replaceAllField = value
        End Set
    End Property
End Class

''' <summary>
''' ExpenseCategory record in the accounting lists namespace. It adds a form reference, a
''' description, an expense account, rate settings and a nested rates list to the usual status and
''' custom-field members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ExpenseCategory
    Inherits Record

    Private customFormField As RecordRef
    Private nameField As String
    Private descriptionField As String
    ''' <summary>
    ''' Account reference, omitted when Nothing.
    ''' </summary>
    Private expenseAcctField As RecordRef
    Private isInactiveField As Boolean
    Private isInactiveFieldSpecified As Boolean
    ''' <summary>
    ''' rateRequired pairs with the flag on the next line. Only when that flag is True is the
    ''' required setting written.
    ''' </summary>
    Private rateRequiredField As Boolean
    Private rateRequiredFieldSpecified As Boolean
    ''' <summary>
    ''' Default rate as a Double. Its flag must be True for any value, including 0.0, to be sent.
    ''' Example: defaultRate 12.5 with defaultRateSpecified False sends nothing.
    ''' </summary>
    Private defaultRateField As Double
    Private defaultRateFieldSpecified As Boolean
    ''' <summary>
    ''' Nested list object. Its own replaceAll attribute is handled by ExpenseCategoryRatesList, and
    ''' the whole element is omitted when this is Nothing.
    ''' </summary>
    Private ratesListField As ExpenseCategoryRatesList
    ''' <summary>
    ''' TranslationList reference, distinct from the ClassTranslationList used by the other records.
    ''' It is omitted when Nothing.
    ''' </summary>
    Private translationsListField As TranslationList
    Private customFieldListField() As CustomFieldRef
    Private internalIdField As String
    Private externalIdField As String

    Public Property customForm() As RecordRef
        Get
            Return Me.customFormField
        End Get
        Set(ByVal value As RecordRef)
            Me.customFormField = value
        End Set
    End Property

    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As String)
            Me.descriptionField = value
        End Set
    End Property

    Public Property expenseAcct() As RecordRef
        Get
            Return Me.expenseAcctField
        End Get
        Set(ByVal value As RecordRef)
            Me.expenseAcctField = value
        End Set
    End Property

    Public Property isInactive() As Boolean
        Get
            Return Me.isInactiveField
        End Get
        Set(ByVal value As Boolean)
            Me.isInactiveField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore hides the flag from the XML while the serializer uses it to decide whether
    ''' isInactive is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property isInactiveSpecified() As Boolean
        Get
            Return Me.isInactiveFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isInactiveFieldSpecified = value
        End Set
    End Property

    Public Property rateRequired() As Boolean
        Get
            Return Me.rateRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.rateRequiredField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property rateRequiredSpecified() As Boolean
        Get
            Return Me.rateRequiredFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.rateRequiredFieldSpecified = value
        End Set
    End Property

    Public Property defaultRate() As Double
        Get
            Return Me.defaultRateField
        End Get
        Set(ByVal value As Double)
            Me.defaultRateField = value
        End Set
    End Property

    ''' <summary>
    ''' Set this True alongside defaultRate. When reading, the serializer sets it True only if a
    ''' defaultRate element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property defaultRateSpecified() As Boolean
        Get
            Return Me.defaultRateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.defaultRateFieldSpecified = value
        End Set
    End Property

    Public Property ratesList() As ExpenseCategoryRatesList
        Get
            Return Me.ratesListField
        End Get
        Set(ByVal value As ExpenseCategoryRatesList)
            Me.ratesListField = value
        End Set
    End Property

    Public Property translationsList() As TranslationList
        Get
            Return Me.translationsListField
        End Get
        Set(ByVal value As TranslationList)
            Me.translationsListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)> _
    Public Property customFieldList() As CustomFieldRef()
        Get
            Return Me.customFieldListField
        End Get
        Set(ByVal value As CustomFieldRef())
            Me.customFieldListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property internalId() As String
        Get
            Return Me.internalIdField
        End Get
        Set(ByVal value As String)
            Me.internalIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property externalId() As String
        Get
            Return Me.externalIdField
        End Get
        Set(ByVal value As String)
            Me.externalIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper for expense-category rate rows, built the same way as AccountTranslationList: repeated
''' item elements and a replaceAll attribute defaulting to true.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ExpenseCategoryRatesList

    Private expenseCategoryRatesField() As ExpenseCategoryRates
    Private replaceAllField As Boolean

    ''' <summary>
    ''' Initialises replaceAll to True to agree with DefaultValue(True). Without this, a new list
    ''' would hold False and emit replaceAll="false" on serialization.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.replaceAllField = True
    End Sub

    ''' <summary>
    ''' Items are written as repeated expenseCategoryRates elements directly inside this list's
    ''' element, with no extra wrapper. A null array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("expenseCategoryRates")> _
    Public Property expenseCategoryRates() As ExpenseCategoryRates()
        Get
            Return Me.expenseCategoryRatesField
        End Get
        Set(ByVal value As ExpenseCategoryRates())
            Me.expenseCategoryRatesField = value
        End Set
    End Property

    ''' <summary>
    ''' Attribute omitted when True and written only as false. A missing attribute on read leaves
    ''' the constructor's True in place.
    ''' </summary>
    <System.ComponentModel.DefaultValueAttribute(True), _
     System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property replaceAll() As Boolean
        Get
            Return Me.replaceAllField
        End Get
        Set(ByVal value As Boolean)
            Me.replaceAllField = value
        End Set
    End Property
End Class
End Namespace
