' Holds the data of a cash refund line, its sales team and partner lists, and a statistical
' journal entry with its line list, in the form XmlSerializer maps to and from SOAP messages. Each
' class only keeps values in private fields behind plain get/set properties, with no checks or
' computation, so whatever a caller assigns is exactly what gets serialized. Value-type members
' (numbers, dates, Booleans, enums) are paired with an XmlIgnore'd Specified flag. XmlSerializer
' reads that flag to decide whether to write the element, and sets it when it reads one.
' Reference-type members are simply left out when Nothing. Callers build the outer object, fill
' values and flags, and hand it to the serializer, which walks down into the nested list,
' RecordRef and CustomFieldRef members.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CashRefundItem
        
        ''' <summary>
        ''' Every line value is optional. RecordRef members such as this one stay Nothing until set,
        ''' and XmlSerializer writes no element for a Nothing reference, so unset references never
        ''' appear in the message. DebuggerStepThrough on the class makes the debugger step over all
        ''' these accessors.
        ''' </summary>
        Private jobField As RecordRef
        
        Private itemField As RecordRef
        
        Private lineField As Long
        
        ''' <summary>
        ''' XmlSerializer sets this to True whenever it reads a line element. Callers must set it to
        ''' True themselves before serializing, or the line value is dropped.
        ''' </summary>
        Private lineFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pairing as line: orderLine is written only when orderLineFieldSpecified is True, so
        ''' an explicit 0 needs the flag just like any other value.
        ''' </summary>
        Private orderLineField As Long
        
        Private orderLineFieldSpecified As Boolean
        
        ''' <summary>
        ''' quantity is a Double, so a fractional value such as 2.5 round-trips as written. It is
        ''' sent only when quantitySpecified is True.
        ''' </summary>
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private unitsField As RecordRef
        
        ''' <summary>
        ''' A nested object serialized as a child element with its own members. Left Nothing, the
        ''' whole inventoryDetail element is omitted.
        ''' </summary>
        Private inventoryDetailField As InventoryDetail
        
        ''' <summary>
        ''' binNumbers and serialNumbers are single strings. The class does no splitting or parsing,
        ''' so any list format inside them passes through exactly as assigned.
        ''' </summary>
        Private binNumbersField As String
        
        Private serialNumbersField As String
        
        Private descriptionField As String
        
        Private priceField As RecordRef
        
        ''' <summary>
        ''' rate is kept as text while amount is a Double, so rate is written exactly as assigned
        ''' with no numeric formatting. A Nothing rate is omitted, and it has no Specified flag.
        ''' </summary>
        Private rateField As String
        
        ''' <summary>
        ''' amount defaults to 0. Without amountFieldSpecified set True, that 0 (or any assigned
        ''' amount) is not sent.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private taxCodeField As RecordRef
        
        ''' <summary>
        ''' Both tax rates are strings like rate, so they need no Specified flag: Nothing already
        ''' means absent.
        ''' </summary>
        Private taxRate1Field As String
        
        Private taxRate2Field As String
        
        ''' <summary>
        ''' tax1Amt and grossAmt are Doubles, each gated by its own flag. Setting the amount without
        ''' the matching flag leaves it out of the message.
        ''' </summary>
        Private tax1AmtField As Double
        
        Private tax1AmtFieldSpecified As Boolean
        
        Private grossAmtField As Double
        
        Private grossAmtFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean's default False cannot be told apart from an explicit False, which is why
        ''' isTaxableFieldSpecified exists. Only with the flag True is isTaxable written, as either
        ''' true or false.
        ''' </summary>
        Private isTaxableField As Boolean
        
        Private isTaxableFieldSpecified As Boolean
        
        ''' <summary>
        ''' An array of custom field references written inside an options wrapper element. The item
        ''' name and namespace come from the attribute on the options property.
        ''' </summary>
        Private optionsField() As CustomFieldRef
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private revRecScheduleField As RecordRef
        
        ''' <summary>
        ''' Date members hold Date.MinValue when never assigned. Their Specified flags keep that
        ''' placeholder out of the message.
        ''' </summary>
        Private revRecStartDateField As Date
        
        Private revRecStartDateFieldSpecified As Boolean
        
        Private revRecEndDateField As Date
        
        Private revRecEndDateFieldSpecified As Boolean
        
        Private catchUpPeriodField As RecordRef
        
        Private deferRevRecField As Boolean
        
        Private deferRevRecFieldSpecified As Boolean
        
        Private giftCertFromField As String
        
        ''' <summary>
        ''' An enum field always holds some value (zero by default), so
        ''' costEstimateTypeFieldSpecified is the only thing marking it as unset.
        ''' </summary>
        Private costEstimateTypeField As ItemCostEstimateType
        
        Private costEstimateTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' costEstimate follows the same Double-plus-flag rule as amount.
        ''' </summary>
        Private costEstimateField As Double
        
        Private costEstimateFieldSpecified As Boolean
        
        Private giftCertRecipientNameField As String
        
        Private giftCertRecipientEmailField As String
        
        Private giftCertMessageField As String
        
        Private giftCertNumberField As String
        
        ''' <summary>
        ''' The vsoe members that follow mix enums, Booleans and Doubles. Each has its own Specified
        ''' flag, and each flag must be set separately, since setting one does not set any other.
        ''' </summary>
        Private vsoeSopGroupField As VsoeSopGroup
        
        Private vsoeSopGroupFieldSpecified As Boolean
        
        Private vsoeIsEstimateField As Boolean
        
        Private vsoeIsEstimateFieldSpecified As Boolean
        
        Private vsoePriceField As Double
        
        Private vsoePriceFieldSpecified As Boolean
        
        Private vsoeAmountField As Double
        
        Private vsoeAmountFieldSpecified As Boolean
        
        Private vsoeAllocationField As Double
        
        Private vsoeAllocationFieldSpecified As Boolean
        
        Private vsoeDeferralField As VsoeDeferral
        
        Private vsoeDeferralFieldSpecified As Boolean
        
        Private vsoePermitDiscountField As VsoePermitDiscount
        
        Private vsoePermitDiscountFieldSpecified As Boolean
        
        Private vsoeDeliveredField As Boolean
        
        Private vsoeDeliveredFieldSpecified As Boolean
        
        Private chargeTypeField As RecordRef
        
        ''' <summary>
        ''' An array of RecordRef; Nothing writes no chargesList element at all.
        ''' </summary>
        Private chargesListField() As RecordRef
        
        ''' <summary>
        ''' Custom fields for the line, serialized like options but under a customFieldList wrapper.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Properties here are straight pass-throughs to their backing fields. XmlSerializer uses
        ''' the property name as the element name, so renaming a property changes the XML element it
        ''' reads and writes.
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
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer instead recognizes the
        ''' name-plus-Specified pattern and consults it for the line element, so the property name
        ''' must stay exactly line followed by Specified.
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
        
        Public Property orderLine() As Long
            Get
                Return Me.orderLineField
            End Get
            Set
                Me.orderLineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderLineSpecified() As Boolean
            Get
                Return Me.orderLineFieldSpecified
            End Get
            Set
                Me.orderLineFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read back from XML, quantity and quantitySpecified are both filled when a quantity
        ''' element is present. When it is absent, quantity stays 0 and the flag stays False.
        ''' </summary>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        Public Property inventoryDetail() As InventoryDetail
            Get
                Return Me.inventoryDetailField
            End Get
            Set
                Me.inventoryDetailField = value
            End Set
        End Property
        
        Public Property binNumbers() As String
            Get
                Return Me.binNumbersField
            End Get
            Set
                Me.binNumbersField = value
            End Set
        End Property
        
        Public Property serialNumbers() As String
            Get
                Return Me.serialNumbersField
            End Get
            Set
                Me.serialNumbersField = value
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
        ''' Reading amount without checking amountSpecified cannot distinguish a missing amount from
        ''' a real 0.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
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
        
        Public Property taxRate1() As String
            Get
                Return Me.taxRate1Field
            End Get
            Set
                Me.taxRate1Field = value
            End Set
        End Property
        
        Public Property taxRate2() As String
            Get
                Return Me.taxRate2Field
            End Get
            Set
                Me.taxRate2Field = value
            End Set
        End Property
        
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
        
        Public Property isTaxable() As Boolean
            Get
                Return Me.isTaxableField
            End Get
            Set
                Me.isTaxableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isTaxableSpecified() As Boolean
            Get
                Return Me.isTaxableFieldSpecified
            End Get
            Set
                Me.isTaxableFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an options element wrapping one customField element per array entry, in
        ''' the core platform namespace rather than this type's namespace. IsNullable false means
        ''' entries are not written as nil elements. A Nothing array writes no options element at
        ''' all.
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
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Class; the serialized element name is still
        ''' class.
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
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
        
        Public Property revRecSchedule() As RecordRef
            Get
                Return Me.revRecScheduleField
            End Get
            Set
                Me.revRecScheduleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:dateTime taken from the Date value, and only when
        ''' revRecStartDateSpecified is True. The same applies to revRecEndDate below.
        ''' </summary>
        Public Property revRecStartDate() As Date
            Get
                Return Me.revRecStartDateField
            End Get
            Set
                Me.revRecStartDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property revRecStartDateSpecified() As Boolean
            Get
                Return Me.revRecStartDateFieldSpecified
            End Get
            Set
                Me.revRecStartDateFieldSpecified = value
            End Set
        End Property
        
        Public Property revRecEndDate() As Date
            Get
                Return Me.revRecEndDateField
            End Get
            Set
                Me.revRecEndDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property revRecEndDateSpecified() As Boolean
            Get
                Return Me.revRecEndDateFieldSpecified
            End Get
            Set
                Me.revRecEndDateFieldSpecified = value
            End Set
        End Property
        
        Public Property catchUpPeriod() As RecordRef
            Get
                Return Me.catchUpPeriodField
            End Get
            Set
                Me.catchUpPeriodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' deferRevRec is a Boolean, so an intended False is only sent when deferRevRecSpecified is
        ''' True.
        ''' </summary>
        Public Property deferRevRec() As Boolean
            Get
                Return Me.deferRevRecField
            End Get
            Set
                Me.deferRevRecField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property deferRevRecSpecified() As Boolean
            Get
                Return Me.deferRevRecFieldSpecified
            End Get
            Set
                Me.deferRevRecFieldSpecified = value
            End Set
        End Property
        
        Public Property giftCertFrom() As String
            Get
                Return Me.giftCertFromField
            End Get
            Set
                Me.giftCertFromField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When costEstimateTypeSpecified is True, the enum member's serialized name is written,
        ''' not its numeric value.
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
        
        Public Property giftCertRecipientName() As String
            Get
                Return Me.giftCertRecipientNameField
            End Get
            Set
                Me.giftCertRecipientNameField = value
            End Set
        End Property
        
        Public Property giftCertRecipientEmail() As String
            Get
                Return Me.giftCertRecipientEmailField
            End Get
            Set
                Me.giftCertRecipientEmailField = value
            End Set
        End Property
        
        Public Property giftCertMessage() As String
            Get
                Return Me.giftCertMessageField
            End Get
            Set
                Me.giftCertMessageField = value
            End Set
        End Property
        
        Public Property giftCertNumber() As String
            Get
                Return Me.giftCertNumberField
            End Get
            Set
                Me.giftCertNumberField = value
            End Set
        End Property
        
        Public Property vsoeSopGroup() As VsoeSopGroup
            Get
                Return Me.vsoeSopGroupField
            End Get
            Set
                Me.vsoeSopGroupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeSopGroupSpecified() As Boolean
            Get
                Return Me.vsoeSopGroupFieldSpecified
            End Get
            Set
                Me.vsoeSopGroupFieldSpecified = value
            End Set
        End Property
        
        Public Property vsoeIsEstimate() As Boolean
            Get
                Return Me.vsoeIsEstimateField
            End Get
            Set
                Me.vsoeIsEstimateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeIsEstimateSpecified() As Boolean
            Get
                Return Me.vsoeIsEstimateFieldSpecified
            End Get
            Set
                Me.vsoeIsEstimateFieldSpecified = value
            End Set
        End Property
        
        Public Property vsoePrice() As Double
            Get
                Return Me.vsoePriceField
            End Get
            Set
                Me.vsoePriceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoePriceSpecified() As Boolean
            Get
                Return Me.vsoePriceFieldSpecified
            End Get
            Set
                Me.vsoePriceFieldSpecified = value
            End Set
        End Property
        
        Public Property vsoeAmount() As Double
            Get
                Return Me.vsoeAmountField
            End Get
            Set
                Me.vsoeAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeAmountSpecified() As Boolean
            Get
                Return Me.vsoeAmountFieldSpecified
            End Get
            Set
                Me.vsoeAmountFieldSpecified = value
            End Set
        End Property
        
        Public Property vsoeAllocation() As Double
            Get
                Return Me.vsoeAllocationField
            End Get
            Set
                Me.vsoeAllocationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeAllocationSpecified() As Boolean
            Get
                Return Me.vsoeAllocationFieldSpecified
            End Get
            Set
                Me.vsoeAllocationFieldSpecified = value
            End Set
        End Property
        
        Public Property vsoeDeferral() As VsoeDeferral
            Get
                Return Me.vsoeDeferralField
            End Get
            Set
                Me.vsoeDeferralField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeDeferralSpecified() As Boolean
            Get
                Return Me.vsoeDeferralFieldSpecified
            End Get
            Set
                Me.vsoeDeferralFieldSpecified = value
            End Set
        End Property
        
        Public Property vsoePermitDiscount() As VsoePermitDiscount
            Get
                Return Me.vsoePermitDiscountField
            End Get
            Set
                Me.vsoePermitDiscountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoePermitDiscountSpecified() As Boolean
            Get
                Return Me.vsoePermitDiscountFieldSpecified
            End Get
            Set
                Me.vsoePermitDiscountFieldSpecified = value
            End Set
        End Property
        
        Public Property vsoeDelivered() As Boolean
            Get
                Return Me.vsoeDeliveredField
            End Get
            Set
                Me.vsoeDeliveredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeDeliveredSpecified() As Boolean
            Get
                Return Me.vsoeDeliveredFieldSpecified
            End Get
            Set
                Me.vsoeDeliveredFieldSpecified = value
            End Set
        End Property
        
        Public Property chargeType() As RecordRef
            Get
                Return Me.chargeTypeField
            End Get
            Set
                Me.chargeTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped in a chargesList element whose children are each named recordRef in the core
        ''' namespace. IsNullable false keeps entries from being written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("recordRef", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property chargesList() As RecordRef()
            Get
                Return Me.chargesListField
            End Get
            Set
                Me.chargesListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a customFieldList wrapper holding customField elements in the core
        ''' namespace, the same shape as options.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CashRefundSalesTeamList
        
        ''' <summary>
        ''' Holds the sales team rows. Left Nothing, no salesTeam elements are written, and the list
        ''' element carries at most the replaceAll attribute.
        ''' </summary>
        Private salesTeamField() As CashRefundSalesTeam
        
        ''' <summary>
        ''' Initialized to true to match DefaultValue(true) on replaceAll. When deserializing XML
        ''' with no replaceAll attribute, the field keeps true, and when serializing true, the
        ''' attribute is left out because it equals the declared default. Changing either one alone
        ''' would make a round trip lose or flip the value.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' XmlElement on an array removes the wrapper, so each entry becomes a sibling salesTeam
        ''' element directly inside the list element. For example, two entries give two salesTeam
        ''' elements and no intermediate container.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("salesTeam")>  _
        Public Property salesTeam() As CashRefundSalesTeam()
            Get
                Return Me.salesTeamField
            End Get
            Set
                Me.salesTeamField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the list element, not as a child element. Because of
        ''' DefaultValue(true), XmlSerializer writes it only when False: replaceAll = False yields
        ''' replaceAll="false", while the default yields no attribute.
        ''' </summary>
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CashRefundSalesTeam
        
        ''' <summary>
        ''' One sales team row. employee and salesRole are references and are omitted when Nothing.
        ''' </summary>
        Private employeeField As RecordRef
        
        Private salesRoleField As RecordRef
        
        ''' <summary>
        ''' isPrimary needs its flag because an unset Boolean reads as False. Without
        ''' isPrimaryFieldSpecified True, neither true nor false is sent.
        ''' </summary>
        Private isPrimaryField As Boolean
        
        Private isPrimaryFieldSpecified As Boolean
        
        ''' <summary>
        ''' contribution is a Double with its own Specified flag. The class puts no range or total
        ''' on it, so whatever value is set is what is sent.
        ''' </summary>
        Private contributionField As Double
        
        Private contributionFieldSpecified As Boolean
        
        Public Property employee() As RecordRef
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        Public Property salesRole() As RecordRef
            Get
                Return Me.salesRoleField
            End Get
            Set
                Me.salesRoleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting isPrimary = True alone sends nothing; isPrimarySpecified must also be True.
        ''' </summary>
        Public Property isPrimary() As Boolean
            Get
                Return Me.isPrimaryField
            End Get
            Set
                Me.isPrimaryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isPrimarySpecified() As Boolean
            Get
                Return Me.isPrimaryFieldSpecified
            End Get
            Set
                Me.isPrimaryFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' With contributionSpecified False, even a set contribution such as 50 is left out of the
        ''' row.
        ''' </summary>
        Public Property contribution() As Double
            Get
                Return Me.contributionField
            End Get
            Set
                Me.contributionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property contributionSpecified() As Boolean
            Get
                Return Me.contributionFieldSpecified
            End Get
            Set
                Me.contributionFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CashRefundPartnersList
        
        ''' <summary>
        ''' Same shape as the sales team list but holding Partners entries. Nothing writes no
        ''' partners elements.
        ''' </summary>
        Private partnersField() As Partners
        
        ''' <summary>
        ''' Starts as true for the same reason as in the sales team list: it must agree with the
        ''' DefaultValue(true) declared on replaceAll.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Each array entry is written as its own partners element directly inside the list
        ''' element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("partners")>  _
        Public Property partners() As Partners()
            Get
                Return Me.partnersField
            End Get
            Set
                Me.partnersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An attribute on the list element that is emitted only when False, because true matches
        ''' its declared default.
        ''' </summary>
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:general_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class StatisticalJournalEntry
        Inherits Record
        
        ''' <summary>
        ''' Extends Record. The members declared here are written in the general transactions
        ''' namespace given on this class. The date members use the same value-plus-Specified
        ''' pairing as the refund line, so an unset date stays out of the message.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Filled by XmlSerializer when a createdDate element is read, so callers can check it
        ''' before trusting createdDate.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' customForm, parentExpenseAlloc, postingPeriod, subsidiary and unitsType are references
        ''' and are omitted when Nothing, with no flag needed.
        ''' </summary>
        Private customFormField As RecordRef
        
        ''' <summary>
        ''' tranId is a plain string stored as given. Nothing omits it, and no format is checked
        ''' here.
        ''' </summary>
        Private tranIdField As String
        
        Private parentExpenseAllocField As RecordRef
        
        ''' <summary>
        ''' approved is a Boolean, so sending an explicit False requires approvedFieldSpecified to
        ''' be True.
        ''' </summary>
        Private approvedField As Boolean
        
        Private approvedFieldSpecified As Boolean
        
        ''' <summary>
        ''' tranDate and reversalDate each need their own flag. Setting a date without its flag
        ''' sends nothing, because an unset Date would otherwise go out as Date.MinValue.
        ''' </summary>
        Private tranDateField As Date
        
        Private tranDateFieldSpecified As Boolean
        
        Private postingPeriodField As RecordRef
        
        Private reversalDateField As Date
        
        Private reversalDateFieldSpecified As Boolean
        
        Private memoField As String
        
        ''' <summary>
        ''' reversalDefer is only sent when reversalDeferFieldSpecified is True, whatever its value.
        ''' </summary>
        Private reversalDeferField As Boolean
        
        Private reversalDeferFieldSpecified As Boolean
        
        Private subsidiaryField As RecordRef
        
        Private unitsTypeField As RecordRef
        
        ''' <summary>
        ''' Holds a StatisticalJournalEntryLineList object rather than a bare array, so the lines
        ''' appear inside a lineList element that can also carry replaceAll.
        ''' </summary>
        Private lineListField As StatisticalJournalEntryLineList
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' internalId and externalId are plain strings written as XML attributes on the record
        ''' element. Nothing omits the attribute.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        ''' <summary>
        ''' A round trip keeps createdDate only if createdDateSpecified stays True. Clearing the
        ''' flag drops the value on the next serialization.
        ''' </summary>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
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
        
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                Me.tranIdField = value
            End Set
        End Property
        
        Public Property parentExpenseAlloc() As RecordRef
            Get
                Return Me.parentExpenseAllocField
            End Get
            Set
                Me.parentExpenseAllocField = value
            End Set
        End Property
        
        Public Property approved() As Boolean
            Get
                Return Me.approvedField
            End Get
            Set
                Me.approvedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property approvedSpecified() As Boolean
            Get
                Return Me.approvedFieldSpecified
            End Get
            Set
                Me.approvedFieldSpecified = value
            End Set
        End Property
        
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                Me.tranDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateFieldSpecified
            End Get
            Set
                Me.tranDateFieldSpecified = value
            End Set
        End Property
        
        Public Property postingPeriod() As RecordRef
            Get
                Return Me.postingPeriodField
            End Get
            Set
                Me.postingPeriodField = value
            End Set
        End Property
        
        Public Property reversalDate() As Date
            Get
                Return Me.reversalDateField
            End Get
            Set
                Me.reversalDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property reversalDateSpecified() As Boolean
            Get
                Return Me.reversalDateFieldSpecified
            End Get
            Set
                Me.reversalDateFieldSpecified = value
            End Set
        End Property
        
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property reversalDefer() As Boolean
            Get
                Return Me.reversalDeferField
            End Get
            Set
                Me.reversalDeferField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property reversalDeferSpecified() As Boolean
            Get
                Return Me.reversalDeferFieldSpecified
            End Get
            Set
                Me.reversalDeferFieldSpecified = value
            End Set
        End Property
        
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property unitsType() As RecordRef
            Get
                Return Me.unitsTypeField
            End Get
            Set
                Me.unitsTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a lineList element containing the line objects. When Nothing, no lineList
        ''' element is written.
        ''' </summary>
        Public Property lineList() As StatisticalJournalEntryLineList
            Get
                Return Me.lineListField
            End Get
            Set
                Me.lineListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Custom fields for the entry, written as customField items in the core namespace inside a
        ''' customFieldList element.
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
        
        ''' <summary>
        ''' XmlAttribute makes internalId an attribute of the record element rather than a child
        ''' element.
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
        
        ''' <summary>
        ''' Like internalId, externalId is written as an attribute only when not Nothing.
        ''' </summary>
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:general_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class StatisticalJournalEntryLineList
        
        ''' <summary>
        ''' The statistical journal entry lines. Left Nothing, the lineList element holds no line
        ''' elements.
        ''' </summary>
        Private statisticalJournalEntryLineField() As StatisticalJournalEntryLine
        
        ''' <summary>
        ''' Starts as true so that an absent attribute on reading and the omitted attribute on
        ''' writing both mean true, matching DefaultValue(true).
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Each entry becomes a statisticalJournalEntryLine element directly inside lineList, with
        ''' no extra wrapper. For example, three entries give three sibling elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("statisticalJournalEntryLine")>  _
        Public Property statisticalJournalEntryLine() As StatisticalJournalEntryLine()
            Get
                Return Me.statisticalJournalEntryLineField
            End Get
            Set
                Me.statisticalJournalEntryLineField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted as replaceAll="false" only when set to False. The default true writes no
        ''' attribute.
        ''' </summary>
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
    
End Namespace
