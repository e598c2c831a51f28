' Defines the data classes for revenue-recognition templates and schedules, inventory numbers with
' per-location quantities, pricing groups, budget categories and accounting periods, mapped by
' XmlSerializer attributes onto types in the urn:accounting_2016_1 lists namespace. Record classes
' inherit Record and hold list wrappers, each wrapper holds an array of line objects, and
' serialization walks record to wrapper to lines in that order. Every property only reads or
' writes its backing field, so all behavior comes from the attributes. Each value-typed member has
' an XmlIgnore'd ...Specified twin that callers must set themselves, and every list wrapper
' carries a replaceAll attribute that defaults to true. Option Strict Off allows implicit
' narrowing conversions and late binding in this file, while Option Explicit On still requires
' every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecTemplateRecurrenceList
        
        ''' <summary>
        ''' Because the property uses XmlElement rather than XmlArray, each array entry is written
        ''' as a revRecTemplateRecurrence element directly inside the list element, with no inner
        ''' wrapper. A Nothing or empty array writes no child elements. DebuggerStepThrough on the
        ''' class makes the debugger step over these accessors.
        ''' </summary>
        Private revRecTemplateRecurrenceField() As RevRecTemplateRecurrence
        
        ''' <summary>
        ''' The initializer matches DefaultValue(true) on replaceAll. XmlSerializer leaves out an
        ''' attribute whose value equals its declared default, so a new list writes no replaceAll
        ''' attribute, and XML read without the attribute keeps true. Only after replaceAll = False
        ''' is replaceAll="false" written.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("revRecTemplateRecurrence")>  _
        Public Property revRecTemplateRecurrence() As RevRecTemplateRecurrence()
            Get
                ' Returns the stored array reference, not a copy, so changes a caller makes to its
                ' entries appear in the next serialization of this list.
                Return Me.revRecTemplateRecurrenceField
            End Get
            Set
                ' Stores the caller's array as given, with no copy and no null check. A later
                ' change to that array by the caller also changes what this list sends.
                Me.revRecTemplateRecurrenceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecSchedule
        Inherits Record
        
        ''' <summary>
        ''' Reference-typed members such as this string have no Specified twin. When it is Nothing,
        ''' XmlSerializer omits the name element. When it is set, the text is written as is, and
        ''' this class does no length or content check.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Each value-typed setting of the schedule is declared next to a Boolean
        ''' ...FieldSpecified. XmlSerializer writes the setting's element only while that twin is
        ''' True, and sets the twin to True when it reads the element.
        ''' </summary>
        Private amortizationTypeField As RevRecScheduleAmortizationType
        
        ''' <summary>
        ''' Nothing in the amortizationType setter touches this flag. Assigning amortizationType
        ''' alone leaves the flag False, and the element is silently left out of the request.
        ''' </summary>
        Private amortizationTypeFieldSpecified As Boolean
        
        Private recurrenceTypeField As RevRecScheduleRecurrenceType
        
        ''' <summary>
        ''' Works like the amortizationType flag. The recurrenceType value and its flag must be set
        ''' together for the value to be sent.
        ''' </summary>
        Private recurrenceTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other typed settings here, recogIntervalSrc has an enum-typed name but is
        ''' stored without conversion. The paired flag alone decides whether it appears in the XML.
        ''' </summary>
        Private recogIntervalSrcField As RevRecScheduleRecogIntervalSrc
        
        Private recogIntervalSrcFieldSpecified As Boolean
        
        ''' <summary>
        ''' Worked case: amortizationPeriod = 12 with amortizationPeriodSpecified False writes
        ''' nothing. Setting the flag to True writes amortizationPeriod with value 12. With the flag
        ''' True and the value never assigned, the default 0 is sent.
        ''' </summary>
        Private amortizationPeriodField As Long
        
        Private amortizationPeriodFieldSpecified As Boolean
        
        ''' <summary>
        ''' periodOffset and revRecOffset are Long, written as xs:long. No sign or range check
        ''' happens here, so any Long, including a negative one, goes out unchanged once its flag is
        ''' True.
        ''' </summary>
        Private periodOffsetField As Long
        
        Private periodOffsetFieldSpecified As Boolean
        
        Private revRecOffsetField As Long
        
        Private revRecOffsetFieldSpecified As Boolean
        
        ''' <summary>
        ''' Double is needed with a flag because 0.0 is both the unset default and a valid amount.
        ''' Without initialAmountSpecified, the two could not be told apart on the wire.
        ''' </summary>
        Private initialAmountField As Double
        
        Private initialAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' False is both the default and a meaningful answer, so isInactiveSpecified is what
        ''' separates "send isInactive false" from "send nothing about isInactive".
        ''' </summary>
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' When this is Nothing, no recurrenceList element is written. When it holds a wrapper
        ''' whose array is Nothing and whose replaceAll is still true, an empty recurrenceList
        ''' element is written with no attribute.
        ''' </summary>
        Private recurrenceListField As RevRecScheduleRecurrenceList
        
        ''' <summary>
        ''' internalId and externalId are written as XML attributes on the record element rather
        ''' than as child elements. A Nothing value leaves its attribute out.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationType() As RevRecScheduleAmortizationType
            Get
                Return Me.amortizationTypeField
            End Get
            Set
                Me.amortizationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amortizationTypeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
                ' amortizationType only through the name pattern member plus Specified, so
                ' renaming either property breaks the pairing and the value is then always
                ' written.
                Return Me.amortizationTypeFieldSpecified
            End Get
            Set
                Me.amortizationTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recurrenceType() As RevRecScheduleRecurrenceType
            Get
                Return Me.recurrenceTypeField
            End Get
            Set
                Me.recurrenceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property recurrenceTypeSpecified() As Boolean
            Get
                Return Me.recurrenceTypeFieldSpecified
            End Get
            Set
                Me.recurrenceTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recogIntervalSrc() As RevRecScheduleRecogIntervalSrc
            Get
                Return Me.recogIntervalSrcField
            End Get
            Set
                Me.recogIntervalSrcField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property recogIntervalSrcSpecified() As Boolean
            Get
                Return Me.recogIntervalSrcFieldSpecified
            End Get
            Set
                Me.recogIntervalSrcFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationPeriod() As Long
            Get
                Return Me.amortizationPeriodField
            End Get
            Set
                ' Stores any Long, including 0 or a negative number. Whether the value is sent
                ' still depends on amortizationPeriodSpecified, which this setter leaves
                ' unchanged.
                Me.amortizationPeriodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amortizationPeriodSpecified() As Boolean
            Get
                Return Me.amortizationPeriodFieldSpecified
            End Get
            Set
                Me.amortizationPeriodFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property periodOffset() As Long
            Get
                Return Me.periodOffsetField
            End Get
            Set
                Me.periodOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodOffsetSpecified() As Boolean
            Get
                Return Me.periodOffsetFieldSpecified
            End Get
            Set
                Me.periodOffsetFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property revRecOffset() As Long
            Get
                Return Me.revRecOffsetField
            End Get
            Set
                Me.revRecOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property revRecOffsetSpecified() As Boolean
            Get
                Return Me.revRecOffsetFieldSpecified
            End Get
            Set
                Me.revRecOffsetFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property initialAmount() As Double
            Get
                Return Me.initialAmountField
            End Get
            Set
                Me.initialAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property initialAmountSpecified() As Boolean
            Get
                Return Me.initialAmountFieldSpecified
            End Get
            Set
                Me.initialAmountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recurrenceList() As RevRecScheduleRecurrenceList
            Get
                ' Returns the wrapper instance itself. Adding lines to its array or changing
                ' replaceAll through this reference changes what the schedule serializes.
                Return Me.recurrenceListField
            End Get
            Set
                Me.recurrenceListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                ' Written as an internalId attribute. An empty string is still written as an
                ' attribute; only Nothing removes it.
                Return Me.internalIdField
            End Get
            Set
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecScheduleRecurrenceList
        
        ''' <summary>
        ''' Each RevRecScheduleRecurrence entry is written as a revRecScheduleRecurrence element
        ''' directly under the list element. Entry order follows array order.
        ''' </summary>
        Private revRecScheduleRecurrenceField() As RevRecScheduleRecurrence
        
        ''' <summary>
        ''' Kept equal to the DefaultValue(true) on replaceAll, so the attribute only appears when a
        ''' caller sets it to False. A missing attribute on read leaves this true.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("revRecScheduleRecurrence")>  _
        Public Property revRecScheduleRecurrence() As RevRecScheduleRecurrence()
            Get
                Return Me.revRecScheduleRecurrenceField
            End Get
            Set
                Me.revRecScheduleRecurrenceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecScheduleRecurrence
        
        ''' <summary>
        ''' The income account is a RecordRef with no Specified twin. Nothing omits the
        ''' incomeaccount element for this line.
        ''' </summary>
        Private incomeaccountField As RecordRef
        
        ''' <summary>
        ''' This per-line offset has its own flag and is separate from the schedule-level
        ''' periodOffset. Setting one has no effect on the other.
        ''' </summary>
        Private periodOffsetField As Long
        
        Private periodOffsetFieldSpecified As Boolean
        
        ''' <summary>
        ''' recamount is held as a String, so this class does no numeric parsing or validation.
        ''' Whatever text is assigned is sent unchanged.
        ''' </summary>
        Private recamountField As String
        
        '''<remarks/>
        Public Property incomeaccount() As RecordRef
            Get
                Return Me.incomeaccountField
            End Get
            Set
                Me.incomeaccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property periodOffset() As Long
            Get
                Return Me.periodOffsetField
            End Get
            Set
                ' Like every setter here, this only stores the value. periodOffsetSpecified must
                ' also be set to True, or the offset for this line is not sent.
                Me.periodOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodOffsetSpecified() As Boolean
            Get
                Return Me.periodOffsetFieldSpecified
            End Get
            Set
                Me.periodOffsetFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recamount() As String
            Get
                Return Me.recamountField
            End Get
            Set
                Me.recamountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class InventoryNumber
        Inherits Record
        
        ''' <summary>
        ''' The inventory number, status and units are plain strings. They are omitted when Nothing
        ''' and otherwise sent without any checking in this class.
        ''' </summary>
        Private inventoryNumberField As String
        
        ''' <summary>
        ''' item is a RecordRef to the item this number belongs to. It is written only when not
        ''' Nothing.
        ''' </summary>
        Private itemField As RecordRef
        
        Private statusField As String
        
        Private unitsField As String
        
        ''' <summary>
        ''' A Date is written as xs:dateTime by XmlSerializer, and only while
        ''' expirationDateSpecified is True. An unassigned Date holds the type's minimum value,
        ''' which would be sent if the flag were set without assigning a date.
        ''' </summary>
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        Private memoField As String
        
        ''' <summary>
        ''' When this is Nothing, locationsList is omitted. Otherwise the wrapper writes its
        ''' locations entries and, only when false, its replaceAll attribute.
        ''' </summary>
        Private locationsListField As InventoryNumberLocationsList
        
        ''' <summary>
        ''' Unlike the list wrappers above, XmlArrayItem on customFieldList makes XmlSerializer
        ''' write a customFieldList element containing one customField element per entry, in the
        ''' core_2016_1 platform namespace. IsNullable:=false means entries are not written with
        ''' xsi:nil.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        Private internalIdField As String
        
        ''' <summary>
        ''' Written as an externalId attribute beside internalId. The two are independent, so
        ''' either, both or neither may be present.
        ''' </summary>
        Private externalIdField As String
        
        '''<remarks/>
        Public Property inventoryNumber() As String
            Get
                Return Me.inventoryNumberField
            End Get
            Set
                Me.inventoryNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property expirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationsList() As InventoryNumberLocationsList
            Get
                Return Me.locationsListField
            End Get
            Set
                Me.locationsListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' Returns the live array, so replacing an element in it changes the custom fields
                ' that this inventory number sends.
                Return Me.customFieldListField
            End Get
            Set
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class InventoryNumberLocationsList
        
        ''' <summary>
        ''' Each entry is written as a locations element directly inside locationsList, one per
        ''' InventoryNumberLocations, in array order.
        ''' </summary>
        Private locationsField() As InventoryNumberLocations
        
        ''' <summary>
        ''' Starts true to match DefaultValue(true), so the replaceAll attribute is written only
        ''' when set to False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("locations")>  _
        Public Property locations() As InventoryNumberLocations()
            Get
                Return Me.locationsField
            End Get
            Set
                Me.locationsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class InventoryNumberLocations
        
        ''' <summary>
        ''' location is a String here, not a RecordRef. It travels as plain text and is omitted when
        ''' Nothing.
        ''' </summary>
        Private locationField As String
        
        ''' <summary>
        ''' The four quantities are independent Doubles with their own flags, and none is derived
        ''' from another. For example, quantityOnHand = 5 with its flag True and quantityAvailable =
        ''' 3 with its flag False writes only quantityOnHand.
        ''' </summary>
        Private quantityOnHandField As Double
        
        Private quantityOnHandFieldSpecified As Boolean
        
        Private quantityAvailableField As Double
        
        Private quantityAvailableFieldSpecified As Boolean
        
        Private quantityOnOrderField As Double
        
        Private quantityOnOrderFieldSpecified As Boolean
        
        ''' <summary>
        ''' quantityInTransit follows the same rule: a nonzero value is still dropped unless
        ''' quantityInTransitSpecified is True.
        ''' </summary>
        Private quantityInTransitField As Double
        
        Private quantityInTransitFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnHand() As Double
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                Me.quantityOnHandField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityOnHandSpecified() As Boolean
            Get
                Return Me.quantityOnHandFieldSpecified
            End Get
            Set
                ' Set by XmlSerializer when a quantityOnHand element is read. It therefore shows
                ' whether the received XML actually contained the quantity, since an absent
                ' quantity also reads as 0.
                Me.quantityOnHandFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityAvailable() As Double
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityAvailableSpecified() As Boolean
            Get
                Return Me.quantityAvailableFieldSpecified
            End Get
            Set
                Me.quantityAvailableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnOrder() As Double
            Get
                Return Me.quantityOnOrderField
            End Get
            Set
                Me.quantityOnOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityOnOrderSpecified() As Boolean
            Get
                Return Me.quantityOnOrderFieldSpecified
            End Get
            Set
                Me.quantityOnOrderFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityInTransit() As Double
            Get
                Return Me.quantityInTransitField
            End Get
            Set
                Me.quantityInTransitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityInTransitSpecified() As Boolean
            Get
                Return Me.quantityInTransitFieldSpecified
            End Get
            Set
                Me.quantityInTransitFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class PricingGroup
        Inherits Record
        
        ''' <summary>
        ''' The pricing group name is omitted when Nothing. No Specified flag exists for it because
        ''' it is a reference type.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' A plain Boolean would always be written as false or true. The isInactiveSpecified twin
        ''' lets a request leave the inactive state out entirely.
        ''' </summary>
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' internalId and externalId become attributes of the pricingGroup element and are dropped
        ''' when Nothing.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class BudgetCategory
        Inherits Record
        
        ''' <summary>
        ''' The budget category name has no flag and is written only when not Nothing.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' budgetType is held as a Boolean and is sent only when budgetTypeSpecified is True. Its
        ''' default False alone never reaches the XML.
        ''' </summary>
        Private budgetTypeField As Boolean
        
        Private budgetTypeFieldSpecified As Boolean
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' The members declared in this class include internalId but no externalId, so this class
        ''' writes no externalId attribute of its own.
        ''' </summary>
        Private internalIdField As String
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property budgetType() As Boolean
            Get
                Return Me.budgetTypeField
            End Get
            Set
                Me.budgetTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property budgetTypeSpecified() As Boolean
            Get
                Return Me.budgetTypeFieldSpecified
            End Get
            Set
                ' Must be set to True alongside budgetType for the value to be sent. XmlSerializer
                ' also sets it when reading a budgetType element.
                Me.budgetTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class AccountingPeriod
        Inherits Record
        
        ''' <summary>
        ''' periodName is a free-text string and is omitted when Nothing.
        ''' </summary>
        Private periodNameField As String
        
        ''' <summary>
        ''' parent and fiscalCalendar are RecordRefs with no Specified twins. Each is left out when
        ''' Nothing.
        ''' </summary>
        Private parentField As RecordRef
        
        ''' <summary>
        ''' startDate and endDate are each sent only when their own flag is True. Nothing here
        ''' checks that the start comes before the end.
        ''' </summary>
        Private startDateField As Date
        
        Private startDateFieldSpecified As Boolean
        
        Private endDateField As Date
        
        Private endDateFieldSpecified As Boolean
        
        Private fiscalCalendarField As RecordRef
        
        ''' <summary>
        ''' closedOnDate has its own flag, and no code here links it to the closed flag. Either can
        ''' be sent without the other.
        ''' </summary>
        Private closedOnDateField As Date
        
        Private closedOnDateFieldSpecified As Boolean
        
        Private isAdjustField As Boolean
        
        Private isAdjustFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds fiscalCalendar and parent pairs in addition to the single fiscalCalendar and
        ''' parent references above. This class keeps the two forms separate and does not sync them.
        ''' </summary>
        Private fiscalCalendarsListField As AccountingPeriodFiscalCalendarsList
        
        ''' <summary>
        ''' isAdjust, isQuarter and isYear are independent Booleans, each with its own flag. No code
        ''' here prevents more than one from being True.
        ''' </summary>
        Private isQuarterField As Boolean
        
        Private isQuarterFieldSpecified As Boolean
        
        Private isYearField As Boolean
        
        Private isYearFieldSpecified As Boolean
        
        Private closedField As Boolean
        
        Private closedFieldSpecified As Boolean
        
        ''' <summary>
        ''' apLocked, arLocked and payrollLocked are stored separately from allLocked. Setting
        ''' allLocked does not change them, and each is sent only per its own Specified flag.
        ''' </summary>
        Private apLockedField As Boolean
        
        Private apLockedFieldSpecified As Boolean
        
        Private arLockedField As Boolean
        
        Private arLockedFieldSpecified As Boolean
        
        Private payrollLockedField As Boolean
        
        Private payrollLockedFieldSpecified As Boolean
        
        ''' <summary>
        ''' allLocked is not computed from the other lock flags. For example, apLocked, arLocked and
        ''' payrollLocked all True with allLocked left False sends allLocked false once its flag is
        ''' set.
        ''' </summary>
        Private allLockedField As Boolean
        
        Private allLockedFieldSpecified As Boolean
        
        ''' <summary>
        ''' allowNonGLChanges is a plain Boolean whose twin decides whether the element appears at
        ''' all.
        ''' </summary>
        Private allowNonGLChangesField As Boolean
        
        Private allowNonGLChangesFieldSpecified As Boolean
        
        ''' <summary>
        ''' The only attribute this class declares is internalId, so only an internalId attribute
        ''' comes from these members.
        ''' </summary>
        Private internalIdField As String
        
        '''<remarks/>
        Public Property periodName() As String
            Get
                Return Me.periodNameField
            End Get
            Set
                Me.periodNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parent() As RecordRef
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property startDateSpecified() As Boolean
            Get
                Return Me.startDateFieldSpecified
            End Get
            Set
                Me.startDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endDateSpecified() As Boolean
            Get
                Return Me.endDateFieldSpecified
            End Get
            Set
                Me.endDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fiscalCalendar() As RecordRef
            Get
                Return Me.fiscalCalendarField
            End Get
            Set
                Me.fiscalCalendarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property closedOnDate() As Date
            Get
                Return Me.closedOnDateField
            End Get
            Set
                Me.closedOnDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property closedOnDateSpecified() As Boolean
            Get
                Return Me.closedOnDateFieldSpecified
            End Get
            Set
                Me.closedOnDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isAdjust() As Boolean
            Get
                Return Me.isAdjustField
            End Get
            Set
                Me.isAdjustField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isAdjustSpecified() As Boolean
            Get
                Return Me.isAdjustFieldSpecified
            End Get
            Set
                Me.isAdjustFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fiscalCalendarsList() As AccountingPeriodFiscalCalendarsList
            Get
                Return Me.fiscalCalendarsListField
            End Get
            Set
                Me.fiscalCalendarsListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isQuarter() As Boolean
            Get
                Return Me.isQuarterField
            End Get
            Set
                Me.isQuarterField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isQuarterSpecified() As Boolean
            Get
                Return Me.isQuarterFieldSpecified
            End Get
            Set
                Me.isQuarterFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isYear() As Boolean
            Get
                Return Me.isYearField
            End Get
            Set
                Me.isYearField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isYearSpecified() As Boolean
            Get
                Return Me.isYearFieldSpecified
            End Get
            Set
                Me.isYearFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property closed() As Boolean
            Get
                Return Me.closedField
            End Get
            Set
                Me.closedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property closedSpecified() As Boolean
            Get
                Return Me.closedFieldSpecified
            End Get
            Set
                ' Stores the flag without touching closed. Both must be set for the closed value
                ' to reach the XML.
                Me.closedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property apLocked() As Boolean
            Get
                Return Me.apLockedField
            End Get
            Set
                Me.apLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property apLockedSpecified() As Boolean
            Get
                Return Me.apLockedFieldSpecified
            End Get
            Set
                Me.apLockedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property arLocked() As Boolean
            Get
                Return Me.arLockedField
            End Get
            Set
                Me.arLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arLockedSpecified() As Boolean
            Get
                Return Me.arLockedFieldSpecified
            End Get
            Set
                Me.arLockedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payrollLocked() As Boolean
            Get
                Return Me.payrollLockedField
            End Get
            Set
                Me.payrollLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property payrollLockedSpecified() As Boolean
            Get
                Return Me.payrollLockedFieldSpecified
            End Get
            Set
                Me.payrollLockedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allLocked() As Boolean
            Get
                Return Me.allLockedField
            End Get
            Set
                Me.allLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property allLockedSpecified() As Boolean
            Get
                Return Me.allLockedFieldSpecified
            End Get
            Set
                Me.allLockedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allowNonGLChanges() As Boolean
            Get
                Return Me.allowNonGLChangesField
            End Get
            Set
                Me.allowNonGLChangesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property allowNonGLChangesSpecified() As Boolean
            Get
                Return Me.allowNonGLChangesFieldSpecified
            End Get
            Set
                Me.allowNonGLChangesFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class AccountingPeriodFiscalCalendarsList
        
        ''' <summary>
        ''' Each entry is written as an accountingPeriodFiscalCalendars element directly inside the
        ''' list, in array order. Nothing or empty writes none.
        ''' </summary>
        Private accountingPeriodFiscalCalendarsField() As AccountingPeriodFiscalCalendars
        
        ''' <summary>
        ''' Matches DefaultValue(true), so replaceAll="false" is the only form of the attribute that
        ''' is ever written.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("accountingPeriodFiscalCalendars")>  _
        Public Property accountingPeriodFiscalCalendars() As AccountingPeriodFiscalCalendars()
            Get
                Return Me.accountingPeriodFiscalCalendarsField
            End Get
            Set
                Me.accountingPeriodFiscalCalendarsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class AccountingPeriodFiscalCalendars
        
        ''' <summary>
        ''' Each entry pairs a fiscal calendar reference with a parent reference. Neither has a
        ''' Specified flag, and each is omitted when Nothing.
        ''' </summary>
        Private fiscalCalendarField As RecordRef
        
        Private parentField As RecordRef
        
        '''<remarks/>
        Public Property fiscalCalendar() As RecordRef
            Get
                Return Me.fiscalCalendarField
            End Get
            Set
                ' Stores the reference as given. An entry may carry a fiscalCalendar with no
                ' parent, and nothing here requires both.
                Me.fiscalCalendarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parent() As RecordRef
            Get
                Return Me.parentField
            End Get
            Set
                ' Stores the parent reference unchanged. When it is Nothing, the entry is written
                ' with its fiscalCalendar only.
                Me.parentField = value
            End Set
        End Property
    End Class
    
End Namespace
