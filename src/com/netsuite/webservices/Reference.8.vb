' Holds plain data classes that the .NET XmlSerializer maps to and from SOAP message elements for
' opportunity item lines, opportunity competitors, resource allocations and project task
' assignees. Each class keeps private backing fields behind pass-through properties that never
' validate, so any assigned value is stored and serialized unchanged. Each value-typed member is
' paired with a Boolean XSpecified property. The serializer reads that flag to decide whether to
' write the element and sets it when it reads one, so callers must set both the value and the flag
' for the value to go out. The two list wrappers pair an array of row objects with a replaceAll
' XML attribute that starts as true, and the namespaces on each type and on the customField array
' items fix the qualified element names.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' One opportunity line. Reference members are RecordRef, String or array objects, and the
    ''' serializer leaves them out while they are null. Every numeric, Boolean, date and enum member
    ''' has a matching Specified flag that must be True before it is written. DebuggerStepThrough
    ''' makes the debugger step over these accessors, and DesignerCategory("code") opens the class
    ''' in code view rather than a designer.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class OpportunityItem
        
        ''' <summary>
        ''' Null until assigned. While it stays null no job element is written, so leaving it unset
        ''' is how the field is left out of a request.
        ''' </summary>
        Private jobField As RecordRef
        
        Private itemField As RecordRef
        
        ''' <summary>
        ''' Long with default 0. Because 0 is also a legal line value, lineFieldSpecified, not the
        ''' number itself, records whether a line element is present.
        ''' </summary>
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        Private quantityAvailableField As Double
        
        Private quantityAvailableFieldSpecified As Boolean
        
        Private quantityOnHandField As Double
        
        Private quantityOnHandFieldSpecified As Boolean
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private unitsField As RecordRef
        
        ''' <summary>
        ''' Plain text with no length or content check. Null means no description element is
        ''' written.
        ''' </summary>
        Private descriptionField As String
        
        Private priceField As RecordRef
        
        ''' <summary>
        ''' Kept as String rather than Double, so the text goes out exactly as assigned with no
        ''' numeric formatting or range check. Unlike amount it needs no Specified flag, because
        ''' null already means absent.
        ''' </summary>
        Private rateField As String
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private altSalesAmtField As Double
        
        Private altSalesAmtFieldSpecified As Boolean
        
        Private revRecTermInMonthsField As Long
        
        Private revRecTermInMonthsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of CustomFieldRef items. It is null until assigned, and the options property
        ''' decides how it is wrapped in the XML.
        ''' </summary>
        Private optionsField() As CustomFieldRef
        
        Private fromJobField As Boolean
        
        Private fromJobFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private isEstimateField As Boolean
        
        Private isEstimateFieldSpecified As Boolean
        
        Private locationField As RecordRef
        
        Private classField As RecordRef
        
        ''' <summary>
        ''' Enum field that starts at the enum's default value. That default looks the same as a
        ''' deliberate choice, so only costEstimateTypeFieldSpecified shows whether a type was set.
        ''' </summary>
        Private costEstimateTypeField As ItemCostEstimateType
        
        Private costEstimateTypeFieldSpecified As Boolean
        
        Private costEstimateField As Double
        
        Private costEstimateFieldSpecified As Boolean
        
        Private grossAmtField As Double
        
        Private grossAmtFieldSpecified As Boolean
        
        Private tax1AmtField As Double
        
        Private tax1AmtFieldSpecified As Boolean
        
        Private taxCodeField As RecordRef
        
        Private taxRate1Field As Double
        
        Private taxRate1FieldSpecified As Boolean
        
        Private taxRate2Field As Double
        
        Private taxRate2FieldSpecified As Boolean
        
        ''' <summary>
        ''' Date defaults to Date.MinValue when never assigned. With expectedShipDateFieldSpecified
        ''' left False that placeholder is never written.
        ''' </summary>
        Private expectedShipDateField As Date
        
        Private expectedShipDateFieldSpecified As Boolean
        
        Private subscriptionField As RecordRef
        
        ''' <summary>
        ''' Second CustomFieldRef array, kept apart from optionsField. Both can be set at once and
        ''' are written as separate wrapper elements.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Plain pass-through: the getter returns the stored reference itself and the setter stores
        ''' what it is given, so changes made through either reach the same RecordRef.
        ''' </summary>
        Public Property job() As RecordRef
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property
        
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML. XmlSerializer instead finds it by the
        ''' lineSpecified name pattern, reads it when writing line, and sets it to True when a line
        ''' element is read. Example: line = 3 with lineSpecified False sends nothing for line.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts any Double, including negative values, with no check. It reaches the output only
        ''' when quantityAvailableSpecified is True.
        ''' </summary>
        Public Property quantityAvailable() As Double
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Deserialization sets this to True only if a quantityAvailable element was present.
        ''' Callers reading a response should test it before trusting quantityAvailable, since 0 is
        ''' also what an absent element leaves behind.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityAvailableSpecified() As Boolean
            Get
                Return Me.quantityAvailableFieldSpecified
            End Get
            Set
                Me.quantityAvailableFieldSpecified = value
            End Set
        End Property
        
        Public Property quantityOnHand() As Double
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                Me.quantityOnHandField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityOnHandSpecified() As Boolean
            Get
                Return Me.quantityOnHandFieldSpecified
            End Get
            Set
                Me.quantityOnHandFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: to send a quantity of 2, set quantity = 2 and quantitySpecified = True. Setting
        ''' quantity = 0 alone looks the same as never setting it, because the flag stays False and
        ''' no element is written.
        ''' </summary>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this True without assigning quantity sends the default 0 as a real value. The
        ''' flag and the value must be kept in step.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A RecordRef here, unlike the Double units on ProjectTaskAssignee, so it needs no
        ''' Specified flag and is omitted while null.
        ''' </summary>
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property price() As RecordRef
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property rate() As String
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as Double, so it is subject to binary floating-point rounding. The value is
        ''' written in the serializer's invariant numeric form only when amountSpecified is True.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing rule as the other flags: False suppresses the amount element even when
        ''' amount holds a nonzero value, and reading XML sets it True when the element appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property altSalesAmt() As Double
            Get
                Return Me.altSalesAmtField
            End Get
            Set
                Me.altSalesAmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property altSalesAmtSpecified() As Boolean
            Get
                Return Me.altSalesAmtFieldSpecified
            End Get
            Set
                Me.altSalesAmtFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Long term length with no range check. Zero or negative counts are stored and, once
        ''' revRecTermInMonthsSpecified is True, sent as given.
        ''' </summary>
        Public Property revRecTermInMonths() As Long
            Get
                Return Me.revRecTermInMonthsField
            End Get
            Set
                Me.revRecTermInMonthsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property revRecTermInMonthsSpecified() As Boolean
            Get
                Return Me.revRecTermInMonthsFieldSpecified
            End Get
            Set
                Me.revRecTermInMonthsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem serializes the array as an options wrapper element with one customField
        ''' child per item, in the core namespace rather than the class namespace. IsNullable False
        ''' skips null entries instead of writing nil elements, and a null array writes no wrapper
        ''' at all.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property options() As CustomFieldRef()
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False is both the default and a meaningful answer, so fromJobSpecified is what separates
        ''' an explicit False from a value that was never given.
        ''' </summary>
        Public Property fromJob() As Boolean
            Get
                Return Me.fromJobField
            End Get
            Set
                Me.fromJobField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fromJobSpecified() As Boolean
            Get
                Return Me.fromJobFieldSpecified
            End Get
            Set
                Me.fromJobFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property isEstimate() As Boolean
            Get
                Return Me.isEstimateField
            End Get
            Set
                Me.isEstimateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isEstimateSpecified() As Boolean
            Get
                Return Me.isEstimateFieldSpecified
            End Get
            Set
                Me.isEstimateFieldSpecified = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the reserved word Class, so the property, and therefore the XML
        ''' element, can be named class.
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as the enum member's XML name, not its number, and only when
        ''' costEstimateTypeSpecified is True.
        ''' </summary>
        Public Property costEstimateType() As ItemCostEstimateType
            Get
                Return Me.costEstimateTypeField
            End Get
            Set
                Me.costEstimateTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property costEstimateTypeSpecified() As Boolean
            Get
                Return Me.costEstimateTypeFieldSpecified
            End Get
            Set
                Me.costEstimateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property costEstimate() As Double
            Get
                Return Me.costEstimateField
            End Get
            Set
                Me.costEstimateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property costEstimateSpecified() As Boolean
            Get
                Return Me.costEstimateFieldSpecified
            End Get
            Set
                Me.costEstimateFieldSpecified = value
            End Set
        End Property
        
        Public Property grossAmt() As Double
            Get
                Return Me.grossAmtField
            End Get
            Set
                Me.grossAmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property grossAmtSpecified() As Boolean
            Get
                Return Me.grossAmtFieldSpecified
            End Get
            Set
                Me.grossAmtFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class computes tax1Amt from taxRate1, amount or grossAmt. Each is an
        ''' independent stored number sent as assigned.
        ''' </summary>
        Public Property tax1Amt() As Double
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax1AmtSpecified() As Boolean
            Get
                Return Me.tax1AmtFieldSpecified
            End Get
            Set
                Me.tax1AmtFieldSpecified = value
            End Set
        End Property
        
        Public Property taxCode() As RecordRef
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' taxRate1 and taxRate2 are separate fields with separate flags. Nothing here ties them to
        ''' taxCode, so keeping them consistent is up to the caller.
        ''' </summary>
        Public Property taxRate1() As Double
            Get
                Return Me.taxRate1Field
            End Get
            Set
                Me.taxRate1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate1Specified() As Boolean
            Get
                Return Me.taxRate1FieldSpecified
            End Get
            Set
                Me.taxRate1FieldSpecified = value
            End Set
        End Property
        
        Public Property taxRate2() As Double
            Get
                Return Me.taxRate2Field
            End Get
            Set
                Me.taxRate2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate2Specified() As Boolean
            Get
                Return Me.taxRate2FieldSpecified
            End Get
            Set
                Me.taxRate2FieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no DataType given, the serializer writes the full date-and-time form, so the
        ''' value's time of day and its Kind affect the text that is sent.
        ''' </summary>
        Public Property expectedShipDate() As Date
            Get
                Return Me.expectedShipDateField
            End Get
            Set
                Me.expectedShipDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property expectedShipDateSpecified() As Boolean
            Get
                Return Me.expectedShipDateFieldSpecified
            End Get
            Set
                Me.expectedShipDateFieldSpecified = value
            End Set
        End Property
        
        Public Property subscription() As RecordRef
            Get
                Return Me.subscriptionField
            End Get
            Set
                Me.subscriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped the same way as options: a customFieldList element holding customField children
        ''' in the core namespace, with null entries skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper pairing competitor rows with a replaceAll attribute. XmlElement on the array writes
    ''' each row as a repeated competitors element directly under the list, with no inner wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OpportunityCompetitorsList
        
        Private competitorsField() As OpportunityCompetitors
        
        ''' <summary>
        ''' Initialized to true so a new list matches the DefaultValue(true) declared on replaceAll.
        ''' Because of that match the serializer omits the attribute unless it has been set to
        ''' false.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' A null array and an empty array both write no competitors elements, so the two cannot be
        ''' told apart in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("competitors")>  _
        Public Property competitors() As OpportunityCompetitors()
            Get
                Return Me.competitorsField
            End Get
            Set
                Me.competitorsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute writes this as an attribute of the list element rather than a child.
        ''' DefaultValue(true) makes the serializer skip it when true, so only replaceAll="false"
        ''' ever appears, and on reading, a missing attribute leaves the field at its initial true.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One competitor row. winner is its only value-type member, so it alone carries a Specified
    ''' flag, and the RecordRef and String members are omitted while null.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class OpportunityCompetitors
        
        Private competitorField As RecordRef
        
        ''' <summary>
        ''' Stored as plain text. Nothing checks that it is well formed before it is sent.
        ''' </summary>
        Private urlField As String
        
        Private notesField As String
        
        Private strategyField As String
        
        Private winnerField As Boolean
        
        Private winnerFieldSpecified As Boolean
        
        Public Property competitor() As RecordRef
            Get
                Return Me.competitorField
            End Get
            Set
                Me.competitorField = value
            End Set
        End Property
        
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
        
        Public Property notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        Public Property strategy() As String
            Get
                Return Me.strategyField
            End Get
            Set
                Me.strategyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False is both the default and a real answer, so winnerSpecified is what separates "not a
        ''' winner" from "not stated".
        ''' </summary>
        Public Property winner() As Boolean
            Get
                Return Me.winnerField
            End Get
            Set
                Me.winnerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property winnerSpecified() As Boolean
            Get
                Return Me.winnerFieldSpecified
            End Get
            Set
                Me.winnerFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A record type that inherits Record and, unlike the row classes, carries internalId and
    ''' externalId as attributes on its own element. allocationAmount, allocationUnit, numberHours
    ''' and percentOfTime are independent members with their own flags. The class neither keeps them
    ''' consistent nor requires any of them.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ResourceAllocation
        Inherits Record
        
        Private requestedbyField As RecordRef
        
        ''' <summary>
        ''' Enum status that starts at the enum default. Since that default is indistinguishable
        ''' from a chosen status, approvalStatusFieldSpecified records whether one was set.
        ''' </summary>
        Private approvalStatusField As ResourceAllocationApprovalStatus
        
        Private approvalStatusFieldSpecified As Boolean
        
        Private nextApproverField As RecordRef
        
        Private allocationResourceField As RecordRef
        
        Private projectField As RecordRef
        
        Private notesField As String
        
        ''' <summary>
        ''' No check relates startDate to endDate. An end earlier than the start is stored and, with
        ''' both flags True, sent unchanged.
        ''' </summary>
        Private startDateField As Date
        
        Private startDateFieldSpecified As Boolean
        
        Private endDateField As Date
        
        Private endDateFieldSpecified As Boolean
        
        Private allocationAmountField As Double
        
        Private allocationAmountFieldSpecified As Boolean
        
        Private allocationUnitField As ResourceAllocationAllocationUnit
        
        Private allocationUnitFieldSpecified As Boolean
        
        Private numberHoursField As Double
        
        Private numberHoursFieldSpecified As Boolean
        
        ''' <summary>
        ''' Any Double is accepted. Nothing limits it to a percentage range, so values above 100 or
        ''' below 0 pass through.
        ''' </summary>
        Private percentOfTimeField As Double
        
        Private percentOfTimeFieldSpecified As Boolean
        
        Private allocationTypeField As RecordRef
        
        Private customFormField As RecordRef
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Both identifiers are strings written as XML attributes rather than elements. A null
        ''' identifier writes no attribute.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property requestedby() As RecordRef
            Get
                Return Me.requestedbyField
            End Get
            Set
                Me.requestedbyField = value
            End Set
        End Property
        
        Public Property approvalStatus() As ResourceAllocationApprovalStatus
            Get
                Return Me.approvalStatusField
            End Get
            Set
                Me.approvalStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a response sets this True only when an approvalStatus element was present.
        ''' Otherwise approvalStatus still holds the enum default, which should not be read as a
        ''' returned status.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property approvalStatusSpecified() As Boolean
            Get
                Return Me.approvalStatusFieldSpecified
            End Get
            Set
                Me.approvalStatusFieldSpecified = value
            End Set
        End Property
        
        Public Property nextApprover() As RecordRef
            Get
                Return Me.nextApproverField
            End Get
            Set
                Me.nextApproverField = value
            End Set
        End Property
        
        Public Property allocationResource() As RecordRef
            Get
                Return Me.allocationResourceField
            End Get
            Set
                Me.allocationResourceField = value
            End Set
        End Property
        
        Public Property project() As RecordRef
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
        
        Public Property notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property startDateSpecified() As Boolean
            Get
                Return Me.startDateFieldSpecified
            End Get
            Set
                Me.startDateFieldSpecified = value
            End Set
        End Property
        
        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endDateSpecified() As Boolean
            Get
                Return Me.endDateFieldSpecified
            End Get
            Set
                Me.endDateFieldSpecified = value
            End Set
        End Property
        
        Public Property allocationAmount() As Double
            Get
                Return Me.allocationAmountField
            End Get
            Set
                Me.allocationAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property allocationAmountSpecified() As Boolean
            Get
                Return Me.allocationAmountFieldSpecified
            End Get
            Set
                Me.allocationAmountFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as the enum member's XML name once allocationUnitSpecified is True. The unit is
        ''' not applied to allocationAmount or to any other member by this class.
        ''' </summary>
        Public Property allocationUnit() As ResourceAllocationAllocationUnit
            Get
                Return Me.allocationUnitField
            End Get
            Set
                Me.allocationUnitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property allocationUnitSpecified() As Boolean
            Get
                Return Me.allocationUnitFieldSpecified
            End Get
            Set
                Me.allocationUnitFieldSpecified = value
            End Set
        End Property
        
        Public Property numberHours() As Double
            Get
                Return Me.numberHoursField
            End Get
            Set
                Me.numberHoursField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numberHoursSpecified() As Boolean
            Get
                Return Me.numberHoursFieldSpecified
            End Get
            Set
                Me.numberHoursFieldSpecified = value
            End Set
        End Property
        
        Public Property percentOfTime() As Double
            Get
                Return Me.percentOfTimeField
            End Get
            Set
                Me.percentOfTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property percentOfTimeSpecified() As Boolean
            Get
                Return Me.percentOfTimeFieldSpecified
            End Get
            Set
                Me.percentOfTimeFieldSpecified = value
            End Set
        End Property
        
        Public Property allocationType() As RecordRef
            Get
                Return Me.allocationTypeField
            End Get
            Set
                Me.allocationTypeField = value
            End Set
        End Property
        
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute places this on the record's own element instead of a child element, so it
        ''' serializes alongside the element name rather than inside it.
        ''' </summary>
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
    End Class
    
    ''' <summary>
    ''' Same shape as OpportunityCompetitorsList: repeated projectTaskAssignee elements with no
    ''' inner wrapper, plus a replaceAll attribute that defaults to true.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProjectTaskAssigneeList
        
        Private projectTaskAssigneeField() As ProjectTaskAssignee
        
        ''' <summary>
        ''' Starts true to match DefaultValue(true) on replaceAll. Only an explicit false produces a
        ''' replaceAll attribute in the output.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        <System.Xml.Serialization.XmlElementAttribute("projectTaskAssignee")>  _
        Public Property projectTaskAssignee() As ProjectTaskAssignee()
            Get
                Return Me.projectTaskAssigneeField
            End Get
            Set
                Me.projectTaskAssigneeField = value
            End Set
        End Property
        
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One assignee row. resource and serviceItem are references omitted while null, and each of
    ''' the six Double members needs its Specified flag. Nothing here derives cost or price from the
    ''' unit figures. Example: estimatedWork = 10 and unitCost = 5 with only those two flags set
    ''' sends no cost element at all.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Public Class ProjectTaskAssignee
        
        Private resourceField As RecordRef
        
        Private unitsField As Double
        
        Private unitsFieldSpecified As Boolean
        
        Private serviceItemField As RecordRef
        
        Private estimatedWorkField As Double
        
        Private estimatedWorkFieldSpecified As Boolean
        
        Private unitCostField As Double
        
        Private unitCostFieldSpecified As Boolean
        
        Private unitPriceField As Double
        
        Private unitPriceFieldSpecified As Boolean
        
        Private costField As Double
        
        Private costFieldSpecified As Boolean
        
        Private priceField As Double
        
        Private priceFieldSpecified As Boolean
        
        Public Property resource() As RecordRef
            Get
                Return Me.resourceField
            End Get
            Set
                Me.resourceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double here, unlike the RecordRef units on OpportunityItem, so it is written only when
        ''' unitsSpecified is True.
        ''' </summary>
        Public Property units() As Double
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set
                Me.unitsFieldSpecified = value
            End Set
        End Property
        
        Public Property serviceItem() As RecordRef
            Get
                Return Me.serviceItemField
            End Get
            Set
                Me.serviceItemField = value
            End Set
        End Property
        
        Public Property estimatedWork() As Double
            Get
                Return Me.estimatedWorkField
            End Get
            Set
                Me.estimatedWorkField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property estimatedWorkSpecified() As Boolean
            Get
                Return Me.estimatedWorkFieldSpecified
            End Get
            Set
                Me.estimatedWorkFieldSpecified = value
            End Set
        End Property
        
        Public Property unitCost() As Double
            Get
                Return Me.unitCostField
            End Get
            Set
                Me.unitCostField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unitCostSpecified() As Boolean
            Get
                Return Me.unitCostFieldSpecified
            End Get
            Set
                Me.unitCostFieldSpecified = value
            End Set
        End Property
        
        Public Property unitPrice() As Double
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unitPriceSpecified() As Boolean
            Get
                Return Me.unitPriceFieldSpecified
            End Get
            Set
                Me.unitPriceFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored exactly as assigned. It is not recalculated when unitCost or estimatedWork
        ''' change, so a caller that changes those must update cost itself if it sends all three.
        ''' </summary>
        Public Property cost() As Double
            Get
                Return Me.costField
            End Get
            Set
                Me.costField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property costSpecified() As Boolean
            Get
                Return Me.costFieldSpecified
            End Get
            Set
                Me.costFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double here, while OpportunityItem.price is a RecordRef. The two same-named members
        ''' carry different kinds of value and are serialized differently.
        ''' </summary>
        Public Property price() As Double
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the paired flags in this class. As with the others, True with an unassigned
        ''' price sends 0, and False suppresses any assigned price.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property priceSpecified() As Boolean
            Get
                Return Me.priceFieldSpecified
            End Get
            Set
                Me.priceFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
