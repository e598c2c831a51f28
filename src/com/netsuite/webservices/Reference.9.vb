' Defines plain data classes that XmlSerializer turns into XML and back, for scheduling activities
' (task contacts, calendar attendees, resources and time items) and for item supply and demand
' plans. Each class only holds fields behind get/set properties, and every XML name and namespace
' comes from the attributes. Repeated children sit in small list classes that pair an array with a
' replaceAll attribute. Optional value-type fields each have an XmlIgnore'd Specified flag that
' decides whether the element is written. Nothing is validated or computed, so callers must fill
' in values and flags consistently before serializing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace com.netsuite.webservices
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class TaskContact
        
        ''' <summary>
        ''' Either reference may be left Nothing, and the serializer then writes no element for it,
        ''' so a contact can carry only a company, only a contact, or both.
        ''' </summary>
        Private companyField As RecordRef
        
        Private contactField As RecordRef
        
        '''<remarks/>
        Public Property company() As RecordRef
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contact() As RecordRef
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class TaskTimeItemList
        
        ''' <summary>
        ''' XmlElement("timeItem") writes each entry as a repeated timeItem element directly inside
        ''' the list element, with no extra wrapper; a Nothing or empty array produces no timeItem
        ''' elements at all.
        ''' </summary>
        Private timeItemField() As TimeItem
        
        ''' <summary>
        ''' The initializer and DefaultValue(true) must agree: the serializer leaves the attribute
        ''' out whenever the value equals the default, so the XML only ever shows
        ''' replaceAll="false", and a document without the attribute reads back as True. Changing
        ''' one of the two alone would change what is sent for untouched objects.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("timeItem")>  _
        Public Property timeItem() As TimeItem()
            Get
                Return Me.timeItemField
            End Get
            Set
                ' The setter keeps the caller's array itself, not a copy, so later edits to that
                ' array change what gets serialized.
                Me.timeItemField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class CalendarEventAttendeeList
        
        ''' <summary>
        ''' Same shape as the time item list: each attendee is written as a repeated attendee
        ''' element with no wrapper, and Nothing writes none.
        ''' </summary>
        Private attendeeField() As CalendarEventAttendee
        
        ''' <summary>
        ''' Defaults to True to match DefaultValue(true), so the attribute appears in XML only when
        ''' set to False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("attendee")>  _
        Public Property attendee() As CalendarEventAttendee()
            Get
                Return Me.attendeeField
            End Get
            Set
                Me.attendeeField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class CalendarEventResourceList
        
        ''' <summary>
        ''' Each entry is written as a repeated resource element directly inside the list element.
        ''' </summary>
        Private resourceField() As CalendarEventResource
        
        ''' <summary>
        ''' Same rule as the other lists: True is the default and is omitted from the XML, and only
        ''' False is written out.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("resource")>  _
        Public Property resource() As CalendarEventResource()
            Get
                Return Me.resourceField
            End Get
            Set
                Me.resourceField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class CalendarEventResource
        
        ''' <summary>
        ''' Pairs a resource reference with a location held as free text; either one is omitted from
        ''' the XML when Nothing.
        ''' </summary>
        Private resourceField As RecordRef
        
        ''' <summary>
        ''' Unlike the location on the plan records below, this is a plain String and not a record
        ''' reference.
        ''' </summary>
        Private locationField As String
        
        '''<remarks/>
        Public Property resource() As RecordRef
            Get
                Return Me.resourceField
            End Get
            Set
                Me.resourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class CalendarEventTimeItemList
        
        ''' <summary>
        ''' Serializes exactly like TaskTimeItemList, but it is a separate type, so the two cannot
        ''' be assigned to each other in code.
        ''' </summary>
        Private timeItemField() As TimeItem
        
        ''' <summary>
        ''' Defaults to True, so the attribute appears in XML only when a caller sets it to False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("timeItem")>  _
        Public Property timeItem() As TimeItem()
            Get
                Return Me.timeItemField
            End Get
            Set
                Me.timeItemField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemSupplyPlan
        Inherits Record
        
        ''' <summary>
        ''' Reference members like this one need no Specified flag: leaving them Nothing is enough
        ''' for the serializer to skip the element.
        ''' </summary>
        Private customFormField As RecordRef
        
        Private subsidiaryField As RecordRef
        
        Private locationField As RecordRef
        
        Private itemField As RecordRef
        
        Private unitsField As RecordRef
        
        ''' <summary>
        ''' Free text; Nothing omits the element, while an empty string is still written as an empty
        ''' element.
        ''' </summary>
        Private memoField As String
        
        ''' <summary>
        ''' The nested list object carries its own replaceAll flag, which defaults to True,
        ''' alongside the orders.
        ''' </summary>
        Private orderListField As ItemSupplyPlanOrderList
        
        ''' <summary>
        ''' XmlArrayItem wraps the array in a customFieldList element whose children are named
        ''' customField and placed in the core platform namespace rather than this class's
        ''' namespace. IsNullable false means Nothing entries are not written as nil elements.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Written as an XML attribute on the record element rather than a child element; the
        ''' attribute is omitted when Nothing.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Also an attribute and independent of internalId; either one, both or neither may be set.
        ''' </summary>
        Private externalIdField As String
        
        '''<remarks/>
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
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
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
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
        Public Property orderList() As ItemSupplyPlanOrderList
            Get
                Return Me.orderListField
            End Get
            Set
                Me.orderListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemSupplyPlanOrderList
        
        ''' <summary>
        ''' Each order is written as a repeated itemSupplyPlanOrder element directly inside the list
        ''' element.
        ''' </summary>
        Private itemSupplyPlanOrderField() As ItemSupplyPlanOrder
        
        ''' <summary>
        ''' Defaults to True and is omitted when True, as in the scheduling lists.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("itemSupplyPlanOrder")>  _
        Public Property itemSupplyPlanOrder() As ItemSupplyPlanOrder()
            Get
                Return Me.itemSupplyPlanOrderField
            End Get
            Set
                Me.itemSupplyPlanOrderField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemSupplyPlanOrder
        
        ''' <summary>
        ''' A Long cannot be Nothing, so the separate Specified flag is the only thing that marks it
        ''' as present or absent in the XML.
        ''' </summary>
        Private orderLineIdField As Long
        
        ''' <summary>
        ''' The serializer writes orderLineId only when this is True, and sets it to True when it
        ''' reads the element. For example, orderLineId = 5 with the flag left False sends nothing
        ''' at all.
        ''' </summary>
        Private orderLineIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with orderDateFieldSpecified; without the flag, an unset Date would be
        ''' indistinguishable from the type's default value.
        ''' </summary>
        Private orderDateField As Date
        
        Private orderDateFieldSpecified As Boolean
        
        Private receiptDateField As Date
        
        Private receiptDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type, so it has no flag; Nothing means absent.
        ''' </summary>
        Private sourceLocationField As RecordRef
        
        ''' <summary>
        ''' Zero is a legitimate quantity, so only quantityFieldSpecified tells an absent quantity
        ''' apart from 0.0.
        ''' </summary>
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' False and absent would look the same without orderCreatedFieldSpecified; the flag must
        ''' be True for False to be sent explicitly.
        ''' </summary>
        Private orderCreatedField As Boolean
        
        Private orderCreatedFieldSpecified As Boolean
        
        ''' <summary>
        ''' An unset field holds the enum's zero value, and the Specified flag keeps that value from
        ''' being sent unintentionally.
        ''' </summary>
        Private orderTypeField As ItemSupplyPlanOrderType
        
        Private orderTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property orderLineId() As Long
            Get
                Return Me.orderLineIdField
            End Get
            Set
                ' Assigning here leaves orderLineIdSpecified untouched; callers must set the flag
                ' too, or the value is not serialized. The same holds for every value and flag
                ' pair in this file.
                Me.orderLineIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderLineIdSpecified() As Boolean
            Get
                Return Me.orderLineIdFieldSpecified
            End Get
            Set
                Me.orderLineIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set
                ' Setting a date here does not mark it present; orderDateSpecified has to be set
                ' to True separately.
                Me.orderDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderDateSpecified() As Boolean
            Get
                Return Me.orderDateFieldSpecified
            End Get
            Set
                Me.orderDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property receiptDate() As Date
            Get
                Return Me.receiptDateField
            End Get
            Set
                Me.receiptDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property receiptDateSpecified() As Boolean
            Get
                Return Me.receiptDateFieldSpecified
            End Get
            Set
                Me.receiptDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sourceLocation() As RecordRef
            Get
                Return Me.sourceLocationField
            End Get
            Set
                Me.sourceLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                ' A quantity set without quantitySpecified = True is silently dropped on
                ' serialization.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderCreated() As Boolean
            Get
                Return Me.orderCreatedField
            End Get
            Set
                Me.orderCreatedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderCreatedSpecified() As Boolean
            Get
                Return Me.orderCreatedFieldSpecified
            End Get
            Set
                Me.orderCreatedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderType() As ItemSupplyPlanOrderType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderTypeSpecified() As Boolean
            Get
                Return Me.orderTypeFieldSpecified
            End Get
            Set
                Me.orderTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemDemandPlan
        Inherits Record
        
        ''' <summary>
        ''' Shares the reference, memo, custom field and id members of ItemSupplyPlan, but this
        ''' class adds period and matrix data instead of an order list.
        ''' </summary>
        Private customFormField As RecordRef
        
        Private subsidiaryField As RecordRef
        
        Private locationField As RecordRef
        
        Private itemField As RecordRef
        
        Private unitsField As RecordRef
        
        Private memoField As String
        
        ''' <summary>
        ''' Stored as a Long with its own Specified flag, so a year of 0 and a missing year can be
        ''' told apart.
        ''' </summary>
        Private yearField As Long
        
        Private yearFieldSpecified As Boolean
        
        ''' <summary>
        ''' The month enum has its own flag; without it, the enum's zero value would be sent for a
        ''' plan that never set a month.
        ''' </summary>
        Private monthField As DemandPlanMonth
        
        Private monthFieldSpecified As Boolean
        
        ''' <summary>
        ''' Start and end dates each have their own flag, so one can be sent without the other;
        ''' nothing here checks that the start comes before the end.
        ''' </summary>
        Private startDateField As Date
        
        Private startDateFieldSpecified As Boolean
        
        Private endDateField As Date
        
        Private endDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent only when demandPlanCalendarTypeFieldSpecified is True.
        ''' </summary>
        Private demandPlanCalendarTypeField As DemandPlanCalendarType
        
        Private demandPlanCalendarTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type, so no flag is needed; Nothing omits the whole matrix element.
        ''' </summary>
        Private demandPlanMatrixField As DemandPlanMatrix
        
        ''' <summary>
        ''' Serialized like the supply plan's custom fields: a customFieldList wrapper with
        ''' customField items in the core platform namespace.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' internalId and externalId are written as attributes and are omitted when Nothing.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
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
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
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
        Public Property year() As Long
            Get
                Return Me.yearField
            End Get
            Set
                ' Assigning a year does not set yearSpecified; both must be set for the year to be
                ' serialized.
                Me.yearField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property yearSpecified() As Boolean
            Get
                Return Me.yearFieldSpecified
            End Get
            Set
                Me.yearFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property month() As DemandPlanMonth
            Get
                Return Me.monthField
            End Get
            Set
                Me.monthField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property monthSpecified() As Boolean
            Get
                Return Me.monthFieldSpecified
            End Get
            Set
                Me.monthFieldSpecified = value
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
        Public Property demandPlanCalendarType() As DemandPlanCalendarType
            Get
                Return Me.demandPlanCalendarTypeField
            End Get
            Set
                Me.demandPlanCalendarTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property demandPlanCalendarTypeSpecified() As Boolean
            Get
                Return Me.demandPlanCalendarTypeFieldSpecified
            End Get
            Set
                Me.demandPlanCalendarTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property demandPlanMatrix() As DemandPlanMatrix
            Get
                Return Me.demandPlanMatrixField
            End Get
            Set
                Me.demandPlanMatrixField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class DemandPlanMatrix
        
        ''' <summary>
        ''' Each plan is written as a repeated demandPlan element directly inside the matrix
        ''' element, with no wrapper.
        ''' </summary>
        Private demandPlanField() As DemandPlan
        
        ''' <summary>
        ''' Unlike the other lists here, this defaults to False to match DefaultValue(false), so the
        ''' XML carries the attribute only as replaceAll="true", and a matrix read without the
        ''' attribute comes back False.
        ''' </summary>
        Private replaceAllField As Boolean = false
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("demandPlan")>  _
        Public Property demandPlan() As DemandPlan()
            Get
                Return Me.demandPlanField
            End Get
            Set
                Me.demandPlanField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                ' Setting True makes the serializer write the attribute; setting it back to False
                ' removes it from the output again.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class DemandPlan
        
        ''' <summary>
        ''' startDate has no Specified flag in this class, so nothing here lets the serializer skip
        ''' it; if it is never set, the Date default of 1 January 0001 is sent.
        ''' </summary>
        Private startDateField As Date
        
        Private endDateField As Date
        
        ''' <summary>
        ''' Only the end date is optional, and it is sent only when this flag is True.
        ''' </summary>
        Private endDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Zero is a valid quantity, so calculatedQuantityFieldSpecified is what separates zero
        ''' from absent.
        ''' </summary>
        Private calculatedQuantityField As Double
        
        Private calculatedQuantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlArrayItem wraps the entries in a periodDemandPlanList element with periodDemandPlan
        ''' children in this type's namespace. It is a bare array with no list class and no
        ''' replaceAll attribute.
        ''' </summary>
        Private periodDemandPlanListField() As PeriodDemandPlan
        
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
        Public Property calculatedQuantity() As Double
            Get
                Return Me.calculatedQuantityField
            End Get
            Set
                Me.calculatedQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property calculatedQuantitySpecified() As Boolean
            Get
                Return Me.calculatedQuantityFieldSpecified
            End Get
            Set
                Me.calculatedQuantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("periodDemandPlan", IsNullable:=false)>  _
        Public Property periodDemandPlanList() As PeriodDemandPlan()
            Get
                Return Me.periodDemandPlanListField
            End Get
            Set
                ' Stores the caller's array directly, so later edits to its entries change what
                ' gets serialized.
                Me.periodDemandPlanListField = value
            End Set
        End Property
    End Class
    
End Namespace
