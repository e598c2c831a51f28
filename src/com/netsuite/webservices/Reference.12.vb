' Holds data classes for SOAP messages: support case types and statuses, list wrappers for
' escalation contacts, time items and solutions, and a time sheet whose grid rows hold one
' TimeEntry per weekday. No member runs logic of its own. Each property only reads or writes its
' backing field, and the XmlSerializer attributes decide what goes on the wire. A value-typed
' property is paired with an ignored Specified flag, so a caller must set both the value and the
' flag before the element is sent. A caller builds TimeSheet, then timeGridList, then
' TimeSheetTimeGrid rows, then a TimeEntry per day, and the serializer walks that graph in one
' pass.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' A Record subtype with a name, a description, an ordering reference and an inactive flag. The
    ''' XmlType namespace qualifies its type and, by default, its child elements. No constructor is
    ''' declared, so the serializer creates instances through the implicit public parameterless one.
    ''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseType
        Inherits Record
        
        ''' <summary>
        ''' A string with no Specified partner. The serializer writes it when it is non-null and
        ''' omits the element when it is Nothing.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Holds the caller's RecordRef object itself, so later changes to that object still show
        ''' up when this record is serialized.
        ''' </summary>
        Private insertBeforeField As RecordRef
        
        Private descriptionField As String
        
        ''' <summary>
        ''' A Boolean cannot be Nothing and starts as False, so without the flag below an unset
        ''' value could not be told apart from an explicit False.
        ''' </summary>
        Private isInactiveField As Boolean
        
        ''' <summary>
        ''' Example: setting isInactive = True while leaving this False sends no isInactive element
        ''' at all. When reading a message, the serializer sets this to True only if the element was
        ''' present.
        ''' </summary>
        Private isInactiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Because of the XmlAttribute on its property, this is written as an attribute of the
        ''' record's own element rather than as a child element. It is left out when Nothing.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' The value is stored as given, with no trimming or checks. An empty string is
                ' kept distinct from Nothing and is still written out.
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                ' Assigning Nothing clears the reference, and the element then disappears from the
                ' next serialized message.
                Me.insertBeforeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                ' Setting the value leaves isInactiveSpecified unchanged, so the new value is only
                ' sent once that flag is also True.
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the
                ' naming pattern of property name plus "Specified".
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
                ' internalId and externalId are independent attributes. Either, both or neither
                ' may be set, and nothing here checks them against each other.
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
                ' Stored exactly as assigned. It is serialized as an attribute, so it adds no
                ' child element.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseStatus
        Inherits Record
        
        ''' <summary>
        ''' Same omission rule as the other strings: when Nothing, no name element is written.
        ''' </summary>
        Private nameField As String
        
        Private insertBeforeField As RecordRef
        
        ''' <summary>
        ''' Holds a SupportCaseStatusStage enum value. Before assignment it is the enum's zero
        ''' value, which is sent only when stageFieldSpecified is True.
        ''' </summary>
        Private stageField As SupportCaseStatusStage
        
        ''' <summary>
        ''' Paired with stageField. While False, no stage element goes out, whatever stageField
        ''' holds.
        ''' </summary>
        Private stageFieldSpecified As Boolean
        
        ''' <summary>
        ''' An on-hold setting that starts as False. Like every Boolean here, it travels only with
        ''' its Specified flag.
        ''' </summary>
        Private caseOnHoldField As Boolean
        
        ''' <summary>
        ''' Becomes True on deserialization only if the incoming message contained caseOnHold.
        ''' </summary>
        Private caseOnHoldFieldSpecified As Boolean
        
        ''' <summary>
        ''' An auto-close setting. Same value-plus-flag pairing as caseOnHold.
        ''' </summary>
        Private autoCloseCaseField As Boolean
        
        ''' <summary>
        ''' Example: autoCloseCase = False with this flag True writes an explicit false element.
        ''' With this flag False, nothing is written.
        ''' </summary>
        Private autoCloseCaseFieldSpecified As Boolean
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Starts as False. It is sent only together with isInactiveFieldSpecified.
        ''' </summary>
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as an attribute on the status element when non-null.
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
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stage() As SupportCaseStatusStage
            Get
                Return Me.stageField
            End Get
            Set
                ' The enum value is stored without range checks. Any numeric cast of
                ' SupportCaseStatusStage is accepted here, and whether the serializer can write it
                ' is decided only when serialization runs.
                Me.stageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stageSpecified() As Boolean
            Get
                Return Me.stageFieldSpecified
            End Get
            Set
                ' Set this True whenever stage is assigned, or the stage value is silently dropped
                ' from outgoing XML.
                Me.stageFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property caseOnHold() As Boolean
            Get
                Return Me.caseOnHoldField
            End Get
            Set
                ' Assigning caseOnHold does not mark it as specified. Set caseOnHoldSpecified as
                ' well.
                Me.caseOnHoldField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property caseOnHoldSpecified() As Boolean
            Get
                Return Me.caseOnHoldFieldSpecified
            End Get
            Set
                ' Ignored for XML output. It only controls whether caseOnHold is emitted.
                Me.caseOnHoldFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property autoCloseCase() As Boolean
            Get
                Return Me.autoCloseCaseField
            End Get
            Set
                ' Independent of caseOnHold. Each Boolean has its own flag, so the two can be sent
                ' separately.
                Me.autoCloseCaseField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property autoCloseCaseSpecified() As Boolean
            Get
                Return Me.autoCloseCaseFieldSpecified
            End Get
            Set
                ' When False, autoCloseCase is left out even if it was set to True.
                Me.autoCloseCaseFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
                ' Mirrors the same flag on SupportCaseType and follows the same rules.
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
                ' Serialized as an XML attribute. A value of Nothing leaves the attribute out.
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
                ' Stored unchanged and written as an attribute.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseEscalateToList
        
        ''' <summary>
        ''' XmlElement on the property writes each entry as a repeated escalateTo element directly
        ''' under the list element, with no extra wrapper. Nothing and an empty array both produce
        ''' zero escalateTo elements. On read, the serializer builds a new array from the elements
        ''' it finds.
        ''' </summary>
        Private escalateToField() As SupportCaseEscalateTo
        
        ''' <summary>
        ''' Initialised to True to match DefaultValue(True). A message that omits the attribute
        ''' therefore reads back as True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("escalateTo")>  _
        Public Property escalateTo() As SupportCaseEscalateTo()
            Get
                Return Me.escalateToField
            End Get
            Set
                ' The array reference is kept as is, so the caller and this object share one
                ' array, and edits to its slots affect what gets serialized.
                Me.escalateToField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property replaceAll() As Boolean
            Get
                ' Example: after the value is set to False, the output contains
                ' replaceAll="false". While it stays True, it equals the DefaultValue and the
                ' serializer writes no replaceAll attribute.
                Return Me.replaceAllField
            End Get
            Set
                ' No Specified flag exists here. The DefaultValue comparison alone decides whether
                ' the attribute is written.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseEscalateTo
        
        ''' <summary>
        ''' The escalation target as a RecordRef. When Nothing, no escalatee element is written.
        ''' </summary>
        Private escalateeField As RecordRef
        
        ''' <summary>
        ''' A plain string with no format check. It is written only when non-null.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' A plain string, unvalidated. It is omitted when Nothing.
        ''' </summary>
        Private phoneField As String
        
        '''<remarks/>
        Public Property escalatee() As RecordRef
            Get
                Return Me.escalateeField
            End Get
            Set
                ' Stores the reference directly. The entry does not reset email or phone when this
                ' changes.
                Me.escalateeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                ' Each contact field is independent, so an entry may carry any combination of
                ' escalatee, email and phone.
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                ' Assigning Nothing removes phone from the next serialized message.
                Me.phoneField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseTimeItemList
        
        ''' <summary>
        ''' Each TimeItem is written as a repeated timeItem element under this list, with no inner
        ''' wrapper. Null and empty arrays both write no items.
        ''' </summary>
        Private timeItemField() As TimeItem
        
        ''' <summary>
        ''' Starts as True to agree with the DefaultValue below, so an absent attribute reads back
        ''' as True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("timeItem")>  _
        Public Property timeItem() As TimeItem()
            Get
                Return Me.timeItemField
            End Get
            Set
                ' The caller's array is held by reference and is not copied.
                Me.timeItemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                ' Only a False value reaches the XML. True is the declared default and is left
                ' out.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseSolutionsList
        
        ''' <summary>
        ''' Entries become repeated solutions elements directly under the list element. Nothing and
        ''' an empty array write no items.
        ''' </summary>
        Private solutionsField() As SupportCaseSolutions
        
        ''' <summary>
        ''' Same default-True rule as the other list wrappers. It is written only when False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("solutions")>  _
        Public Property solutions() As SupportCaseSolutions()
            Get
                Return Me.solutionsField
            End Get
            Set
                ' Holds the given array itself. Replacing slots later changes what is serialized.
                Me.solutionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                ' Setting True removes the attribute from output, since the value then matches
                ' DefaultValue(True).
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheet
        Inherits Record
        
        ''' <summary>
        ''' Belongs to the employees transactions namespace rather than the support lists namespace
        ''' used above. The XmlType on this class applies that namespace to the class's elements.
        ''' </summary>
        Private customFormField As RecordRef
        
        Private employeeField As RecordRef
        
        ''' <summary>
        ''' A Date starts as Date.MinValue. Without startDateFieldSpecified that value is never
        ''' sent.
        ''' </summary>
        Private startDateField As Date
        
        ''' <summary>
        ''' Example: assigning startDate alone writes nothing. Setting startDateSpecified = True as
        ''' well writes the startDate element.
        ''' </summary>
        Private startDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pairing as startDate. The date goes out only with endDateFieldSpecified True, and
        ''' nothing here checks it against startDate.
        ''' </summary>
        Private endDateField As Date
        
        Private endDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified partner, so its emission follows the serializer's normal rules for its
        ''' type.
        ''' </summary>
        Private totalHoursField As Duration
        
        Private approvalStatusField As RecordRef
        
        Private subsidiaryField As RecordRef
        
        ''' <summary>
        ''' Nests the grid wrapper. When Nothing, no timeGridList element is written.
        ''' </summary>
        Private timeGridListField As TimeSheetTimeGridList
        
        ''' <summary>
        ''' XmlArrayItem on the property writes a customFieldList wrapper element containing one
        ''' customField child per entry, in the core namespace rather than this class's namespace.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Serialized as an attribute of the time sheet element.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                ' The reference is stored directly, and assigning Nothing drops customForm from
                ' output.
                Me.customFormField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employee() As RecordRef
            Get
                Return Me.employeeField
            End Get
            Set
                ' Stored as given. Nothing here requires an employee before serialization.
                Me.employeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                ' Setting the date leaves startDateSpecified untouched. Set both to send it.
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
                ' Set by the serializer on read when startDate appears in the message.
                Me.startDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                ' No ordering check against startDate is made here.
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
                ' When False, endDate is not written even if endDate holds a real date.
                Me.endDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalHours() As Duration
            Get
                Return Me.totalHoursField
            End Get
            Set
                ' The object is stored by reference without a Specified flag.
                Me.totalHoursField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property approvalStatus() As RecordRef
            Get
                Return Me.approvalStatusField
            End Get
            Set
                ' Stored directly. When Nothing, no approvalStatus element is written.
                Me.approvalStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                ' Assigning Nothing drops subsidiary from the outgoing XML.
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeGridList() As TimeSheetTimeGridList
            Get
                Return Me.timeGridListField
            End Get
            Set
                ' Replacing the grid object swaps the whole list, including its replaceAll
                ' setting.
                Me.timeGridListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                ' IsNullable:=false on the item attribute means no xsi:nil marker is used for
                ' entries.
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
                ' Written as an attribute, and omitted when Nothing.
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
                ' Stored exactly as assigned and serialized as an attribute.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheetTimeGridList
        
        ''' <summary>
        ''' Each grid row becomes a repeated timeSheetTimeGrid element directly under the list
        ''' element. Nothing and an empty array write no rows.
        ''' </summary>
        Private timeSheetTimeGridField() As TimeSheetTimeGrid
        
        ''' <summary>
        ''' Defaults to True, matching DefaultValue(True), so only False is ever written.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("timeSheetTimeGrid")>  _
        Public Property timeSheetTimeGrid() As TimeSheetTimeGrid()
            Get
                Return Me.timeSheetTimeGridField
            End Get
            Set
                ' The array is held by reference and shared with the caller.
                Me.timeSheetTimeGridField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                ' Only False produces a replaceAll attribute in the output.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheetTimeGrid
        
        ''' <summary>
        ''' One row has seven TimeEntry slots, Sunday through Saturday. A slot left as Nothing is
        ''' simply not written for that day.
        ''' </summary>
        Private sundayField As TimeEntry
        
        ''' <summary>
        ''' Each day slot is independent. Nothing checks that the entries share an employee,
        ''' customer or date.
        ''' </summary>
        Private mondayField As TimeEntry
        
        ''' <summary>
        ''' A day's entry is a full Record, with its own hours, billing fields and attributes.
        ''' </summary>
        Private tuesdayField As TimeEntry
        
        ''' <summary>
        ''' Left as Nothing when no time was logged for that weekday.
        ''' </summary>
        Private wednesdayField As TimeEntry
        
        ''' <summary>
        ''' Same rule: a null slot writes no element.
        ''' </summary>
        Private thursdayField As TimeEntry
        
        ''' <summary>
        ''' Holds the caller's TimeEntry instance directly.
        ''' </summary>
        Private fridayField As TimeEntry
        
        ''' <summary>
        ''' The last slot in the row. It mirrors the other six days.
        ''' </summary>
        Private saturdayField As TimeEntry
        
        '''<remarks/>
        Public Property sunday() As TimeEntry
            Get
                Return Me.sundayField
            End Get
            Set
                ' Assigning the same TimeEntry to two days makes both slots share one object, so
                ' edits through one show in both.
                Me.sundayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property monday() As TimeEntry
            Get
                Return Me.mondayField
            End Get
            Set
                Me.mondayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tuesday() As TimeEntry
            Get
                Return Me.tuesdayField
            End Get
            Set
                Me.tuesdayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property wednesday() As TimeEntry
            Get
                Return Me.wednesdayField
            End Get
            Set
                Me.wednesdayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property thursday() As TimeEntry
            Get
                Return Me.thursdayField
            End Get
            Set
                Me.thursdayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property friday() As TimeEntry
            Get
                Return Me.fridayField
            End Get
            Set
                Me.fridayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property saturday() As TimeEntry
            Get
                Return Me.saturdayField
            End Get
            Set
                ' No day ordering is enforced beyond the fixed property per weekday.
                Me.saturdayField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class TimeEntry
        Inherits Record
        
        ''' <summary>
        ''' A Record subtype describing one block of logged time. Every property maps to an element
        ''' except internalId and externalId, which are attributes.
        ''' </summary>
        Private hoursField As Duration
        
        ''' <summary>
        ''' Starts as Date.MinValue and is sent only when createdDateFieldSpecified is True.
        ''' </summary>
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pairing as createdDate.
        ''' </summary>
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private customerField As RecordRef
        
        Private caseTaskEventField As RecordRef
        
        Private itemField As RecordRef
        
        ''' <summary>
        ''' Starts as False, so the Specified flag below is what separates "not billable" from "not
        ''' given".
        ''' </summary>
        Private isBillableField As Boolean
        
        Private isBillableFieldSpecified As Boolean
        
        Private payrollItemField As RecordRef
        
        ''' <summary>
        ''' Same Boolean-plus-flag pattern as isBillable.
        ''' </summary>
        Private paidExternallyField As Boolean
        
        Private paidExternallyFieldSpecified As Boolean
        
        Private priceField As RecordRef
        
        ''' <summary>
        ''' A Double starts at 0, so a rate of 0 is sent only when rateFieldSpecified is True.
        ''' </summary>
        Private rateField As Double
        
        ''' <summary>
        ''' Example: rate = 45.5 with this flag False sends no rate element. With the flag True, the
        ''' rate element carries 45.5.
        ''' </summary>
        Private rateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of rate. Setting it does not mark rate as specified, and the reverse is also
        ''' true.
        ''' </summary>
        Private overrideRateField As Boolean
        
        Private overrideRateFieldSpecified As Boolean
        
        Private memoField As String
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        ''' <summary>
        ''' Unlike most linked fields here, this one is a plain string rather than a RecordRef.
        ''' </summary>
        Private billingClassField As String
        
        Private subsidiaryField As RecordRef
        
        Private approvalStatusField As RecordRef
        
        ''' <summary>
        ''' A TimeBillTimeType enum value. It is sent only when timeTypeFieldSpecified is True.
        ''' </summary>
        Private timeTypeField As TimeBillTimeType
        
        Private timeTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as a customFieldList wrapper with one customField child per entry in the core
        ''' namespace, as on TimeSheet.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property hours() As Duration
            Get
                Return Me.hoursField
            End Get
            Set
                ' Stored as given, without a Specified flag. No range or sign check happens here.
                Me.hoursField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                ' Assigning the date leaves createdDateSpecified unchanged.
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' Both dates are stored as passed in. Nothing here converts them between local
                ' time and UTC.
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customer() As RecordRef
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property caseTaskEvent() As RecordRef
            Get
                Return Me.caseTaskEventField
            End Get
            Set
                Me.caseTaskEventField = value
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
        Public Property isBillable() As Boolean
            Get
                Return Me.isBillableField
            End Get
            Set
                ' Setting isBillable alone does not send it. Set isBillableSpecified too.
                Me.isBillableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isBillableSpecified() As Boolean
            Get
                Return Me.isBillableFieldSpecified
            End Get
            Set
                Me.isBillableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property paidExternally() As Boolean
            Get
                Return Me.paidExternallyField
            End Get
            Set
                Me.paidExternallyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paidExternallySpecified() As Boolean
            Get
                Return Me.paidExternallyFieldSpecified
            End Get
            Set
                Me.paidExternallyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property price() As RecordRef
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                ' Any Double, including negative values and NaN, is stored without checks.
                Me.rateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rateSpecified() As Boolean
            Get
                Return Me.rateFieldSpecified
            End Get
            Set
                Me.rateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property overrideRate() As Boolean
            Get
                Return Me.overrideRateField
            End Get
            Set
                ' The value travels only when overrideRateSpecified is True.
                Me.overrideRateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property overrideRateSpecified() As Boolean
            Get
                Return Me.overrideRateFieldSpecified
            End Get
            Set
                Me.overrideRateFieldSpecified = value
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
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                ' The brackets escape the Visual Basic keyword Class. The property name, and so
                ' the serialized element name, is still class.
                Return Me.classField
            End Get
            Set
                Me.classField = value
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
        Public Property billingClass() As String
            Get
                Return Me.billingClassField
            End Get
            Set
                Me.billingClassField = value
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
        Public Property approvalStatus() As RecordRef
            Get
                Return Me.approvalStatusField
            End Get
            Set
                Me.approvalStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeType() As TimeBillTimeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                ' The enum value is stored unchecked. Pair it with timeTypeSpecified.
                Me.timeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property timeTypeSpecified() As Boolean
            Get
                Return Me.timeTypeFieldSpecified
            End Get
            Set
                ' When False, timeType is omitted regardless of the value held.
                Me.timeTypeFieldSpecified = value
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
                ' Serialized as an attribute on the entry element.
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
                ' Stored unchanged and written as an attribute when non-null.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
End Namespace
