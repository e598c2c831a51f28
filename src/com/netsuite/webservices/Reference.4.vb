' Defines the data shapes that XmlSerializer turns into and out of SOAP message elements for a
' return authorization's item lines, its sales team and its partners. Each value-type member is
' paired with a Boolean ...Specified flag that the serializer reads to decide whether the element
' is written at all. Reference-typed members such as RecordRef, String and arrays are left out of
' the message when they hold Nothing. The two list classes carry a replaceAll attribute that
' defaults to true and is written only when false. No member computes anything: every property
' stores and returns exactly what it was given.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReturnAuthorizationItem
        
        ''' <summary>
        ''' Holds a RecordRef for a related record, a reference type with no Specified partner. When
        ''' it is Nothing, the serializer writes no job element, so clearing it drops it from the
        ''' next outgoing message.
        ''' </summary>
        Private jobField As RecordRef
        
        Private itemField As RecordRef
        
        ''' <summary>
        ''' An unset Long reads as 0, the same value an explicit zero would have. Only
        ''' orderLineFieldSpecified tells the two cases apart when the item is written.
        ''' </summary>
        Private orderLineField As Long
        
        ''' <summary>
        ''' Every "...FieldSpecified" Boolean in this class backs a property that the serializer
        ''' pairs with its value property by name. The value element is emitted only while the flag
        ''' is True. On read, the flag is set to True whenever the element was present.
        ''' </summary>
        Private orderLineFieldSpecified As Boolean
        
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        ''' <summary>
        ''' Quantities are Doubles, so fractional amounts such as 2.5 round-trip. As with every
        ''' Double here, 0.0 is both the default and a legal value, which is why a Specified flag
        ''' goes with it.
        ''' </summary>
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private quantityReceivedField As Double
        
        Private quantityReceivedFieldSpecified As Boolean
        
        Private quantityBilledField As Double
        
        Private quantityBilledFieldSpecified As Boolean
        
        Private unitsField As RecordRef
        
        ''' <summary>
        ''' Serialized as a nested child element carrying its own contents. Leaving it Nothing omits
        ''' the whole block rather than sending an empty one.
        ''' </summary>
        Private inventoryDetailField As InventoryDetail
        
        ''' <summary>
        ''' Free text with no length or format check in this class. A Nothing description is
        ''' omitted, while an empty string is still written as an empty element.
        ''' </summary>
        Private descriptionField As String
        
        Private serialNumbersField As String
        
        Private priceField As RecordRef
        
        ''' <summary>
        ''' The rate is kept as text rather than a number, so no Specified flag exists and whatever
        ''' string is assigned is written unchanged. For example, "12.5" goes out as 12.5 and
        ''' Nothing sends nothing.
        ''' </summary>
        Private rateField As String
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        ''' <summary>
        ''' Option values travel as an array of CustomFieldRef, written under an options wrapper
        ''' element whose children are named customField in the core platform namespace set on the
        ''' property below.
        ''' </summary>
        Private optionsField() As CustomFieldRef
        
        Private revRecTermInMonthsField As Long
        
        Private revRecTermInMonthsFieldSpecified As Boolean
        
        Private deferRevRecField As Boolean
        
        Private deferRevRecFieldSpecified As Boolean
        
        Private isClosedField As Boolean
        
        Private isClosedFieldSpecified As Boolean
        
        Private isDropShipmentField As Boolean
        
        Private isDropShipmentFieldSpecified As Boolean
        
        Private catchUpPeriodField As RecordRef
        
        Private departmentField As RecordRef
        
        ''' <summary>
        ''' An enum field cannot be Nothing, so an unset value still holds whichever member has
        ''' value zero. costEstimateTypeFieldSpecified is the only way to keep that default out of
        ''' the message.
        ''' </summary>
        Private costEstimateTypeField As ItemCostEstimateType
        
        Private costEstimateTypeFieldSpecified As Boolean
        
        Private costEstimateField As Double
        
        Private costEstimateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The matching property is declared as [class] because class is a reserved word in Visual
        ''' Basic. The brackets only escape the keyword, and the XML element is still named class.
        ''' </summary>
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private revRecScheduleField As RecordRef
        
        ''' <summary>
        ''' An unset Date holds its default, 1 January 0001. Without revRecStartDateFieldSpecified
        ''' that value would be indistinguishable from a deliberately chosen date, so the flag gates
        ''' whether any date is sent.
        ''' </summary>
        Private revRecStartDateField As Date
        
        Private revRecStartDateFieldSpecified As Boolean
        
        Private revRecEndDateField As Date
        
        Private revRecEndDateFieldSpecified As Boolean
        
        Private taxCodeField As RecordRef
        
        Private taxRate1Field As Double
        
        Private taxRate1FieldSpecified As Boolean
        
        Private taxRate2Field As Double
        
        Private taxRate2FieldSpecified As Boolean
        
        Private tax1AmtField As Double
        
        Private tax1AmtFieldSpecified As Boolean
        
        Private grossAmtField As Double
        
        Private grossAmtFieldSpecified As Boolean
        
        Private isTaxableField As Boolean
        
        Private isTaxableFieldSpecified As Boolean
        
        Private giftCertFromField As String
        
        Private giftCertRecipientNameField As String
        
        Private giftCertRecipientEmailField As String
        
        Private giftCertMessageField As String
        
        Private giftCertNumberField As String
        
        Private vsoeSopGroupField As VsoeSopGroup
        
        Private vsoeSopGroupFieldSpecified As Boolean
        
        Private vsoeIsEstimateField As Boolean
        
        Private vsoeIsEstimateFieldSpecified As Boolean
        
        Private vsoePriceField As Double
        
        Private vsoePriceFieldSpecified As Boolean
        
        Private vsoeAmountField As Double
        
        Private vsoeAmountFieldSpecified As Boolean
        
        Private altSalesAmtField As Double
        
        Private altSalesAmtFieldSpecified As Boolean
        
        Private vsoeAllocationField As Double
        
        Private vsoeAllocationFieldSpecified As Boolean
        
        Private vsoeDeferralField As VsoeDeferral
        
        Private vsoeDeferralFieldSpecified As Boolean
        
        Private vsoePermitDiscountField As VsoePermitDiscount
        
        Private vsoePermitDiscountFieldSpecified As Boolean
        
        Private vsoeDeliveredField As Boolean
        
        Private vsoeDeliveredFieldSpecified As Boolean
        
        ''' <summary>
        ''' The second CustomFieldRef array, serialized the same way as optionsField but under a
        ''' customFieldList wrapper. The two arrays are independent and neither is checked against
        ''' the other.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        '''<remarks/>
        Public Property job() As RecordRef
            Get
                ' Returns the stored reference itself, so callers that modify the returned
                ' RecordRef are modifying the object this item will serialize.
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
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
        Public Property orderLine() As Long
            Get
                Return Me.orderLineField
            End Get
            Set
                ' Assigning a value does not touch orderLineSpecified. Setting orderLine = 3 alone
                ' leaves the flag False, and the line number is silently left out of the request.
                Me.orderLineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderLineSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer still consults it
                ' by the "Specified" naming convention when writing orderLine.
                Return Me.orderLineFieldSpecified
            End Get
            Set
                ' Callers set this to True after assigning orderLine when the value must be sent.
                ' Setting it to False later removes the element again without clearing the stored
                ' number.
                Me.orderLineFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Double
            Get
                ' Reading quantity is only meaningful when quantitySpecified is True. After
                ' deserializing a response that had no quantity element, this returns 0.0 and the
                ' flag is False.
                Return Me.quantityField
            End Get
            Set
                ' Worked case: quantity = 5 with quantitySpecified left False produces no quantity
                ' element. quantity = 0 with the flag True sends an explicit 0.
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
                ' Same pairing rule as orderLineSpecified, applied to quantity.
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityReceived() As Double
            Get
                Return Me.quantityReceivedField
            End Get
            Set
                ' Stored exactly as given, with no relation enforced to quantity or
                ' quantityBilled. For example, a received count larger than quantity is accepted
                ' here unchanged.
                Me.quantityReceivedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityReceivedSpecified() As Boolean
            Get
                Return Me.quantityReceivedFieldSpecified
            End Get
            Set
                ' Gates quantityReceived on output and reports its presence after input, following
                ' the same rule as the other flags.
                Me.quantityReceivedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityBilled() As Double
            Get
                Return Me.quantityBilledField
            End Get
            Set
                ' An independent Double, not derived from the other quantities.
                Me.quantityBilledField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityBilledSpecified() As Boolean
            Get
                Return Me.quantityBilledFieldSpecified
            End Get
            Set
                ' Must be True for quantityBilled to appear in the message.
                Me.quantityBilledFieldSpecified = value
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
        Public Property inventoryDetail() As InventoryDetail
            Get
                ' Returns the stored InventoryDetail object, or Nothing when none was set or
                ' received.
                Return Me.inventoryDetailField
            End Get
            Set
                Me.inventoryDetailField = value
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
        Public Property serialNumbers() As String
            Get
                ' Serial numbers are held as a single string. This class does no splitting or
                ' validation of its contents.
                Return Me.serialNumbersField
            End Get
            Set
                Me.serialNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property price() As RecordRef
            Get
                ' Price is a reference to a price record, kept separate from the numeric rate and
                ' amount, and nothing here keeps the three consistent.
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rate() As String
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                ' amount is not computed from quantity and rate. Quantity 2 at rate "10" leaves
                ' amount at 0 until it is assigned, and it is sent only if amountSpecified is
                ' True.
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                ' Without this flag, an assigned amount never reaches the wire.
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property options() As CustomFieldRef()
            Get
                ' The getter returns the array object itself, so changing one of its elements
                ' through the returned array changes this item's options too.
                Return Me.optionsField
            End Get
            Set
                ' Replaces the whole array reference. Assigning Nothing removes the options
                ' wrapper from the message, because a Nothing array is not written.
                Me.optionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property revRecTermInMonths() As Long
            Get
                Return Me.revRecTermInMonthsField
            End Get
            Set
                ' Stored as a Long count of months, with no range check. Negative values are
                ' accepted as given.
                Me.revRecTermInMonthsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property revRecTermInMonthsSpecified() As Boolean
            Get
                Return Me.revRecTermInMonthsFieldSpecified
            End Get
            Set
                ' Gates revRecTermInMonths on output, like the other flags.
                Me.revRecTermInMonthsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property deferRevRec() As Boolean
            Get
                ' Boolean values need a Specified flag as well, because False is both the default
                ' and a meaningful setting. An unset flag and a deliberate False look identical
                ' here.
                Return Me.deferRevRecField
            End Get
            Set
                Me.deferRevRecField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property deferRevRecSpecified() As Boolean
            Get
                Return Me.deferRevRecFieldSpecified
            End Get
            Set
                ' Only True lets deferRevRec, whether True or False, be written.
                Me.deferRevRecFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isClosed() As Boolean
            Get
                Return Me.isClosedField
            End Get
            Set
                ' Stores the closed state exactly as assigned. It is written only alongside
                ' isClosedSpecified.
                Me.isClosedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isClosedSpecified() As Boolean
            Get
                Return Me.isClosedFieldSpecified
            End Get
            Set
                ' Distinguishes an explicit isClosed = False in the message from no isClosed
                ' element at all.
                Me.isClosedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isDropShipment() As Boolean
            Get
                Return Me.isDropShipmentField
            End Get
            Set
                ' Stored unchanged. Its effect on the transaction is decided by whatever receives
                ' the message, not by this class.
                Me.isDropShipmentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isDropShipmentSpecified() As Boolean
            Get
                Return Me.isDropShipmentFieldSpecified
            End Get
            Set
                ' Gates isDropShipment on output, like the other flags.
                Me.isDropShipmentFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property catchUpPeriod() As RecordRef
            Get
                Return Me.catchUpPeriodField
            End Get
            Set
                ' A RecordRef with no Specified partner. Presence is decided by Nothing versus an
                ' object.
                Me.catchUpPeriodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                ' Same Nothing-omits rule as the other RecordRef members.
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property costEstimateType() As ItemCostEstimateType
            Get
                Return Me.costEstimateTypeField
            End Get
            Set
                ' Setting a member here without costEstimateTypeSpecified = True leaves the enum
                ' out of the request.
                Me.costEstimateTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property costEstimateTypeSpecified() As Boolean
            Get
                Return Me.costEstimateTypeFieldSpecified
            End Get
            Set
                ' Needed because the enum field always holds some member, even when none was
                ' assigned.
                Me.costEstimateTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property costEstimate() As Double
            Get
                Return Me.costEstimateField
            End Get
            Set
                ' Kept independently of costEstimateType. Nothing here recalculates one from the
                ' other.
                Me.costEstimateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property costEstimateSpecified() As Boolean
            Get
                Return Me.costEstimateFieldSpecified
            End Get
            Set
                ' Gates costEstimate on output, like the other flags.
                Me.costEstimateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                ' Callers write item.[class] in Visual Basic to reach this property because of the
                ' keyword escape.
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                ' Same Nothing-omits rule as the other RecordRef members.
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property revRecSchedule() As RecordRef
            Get
                Return Me.revRecScheduleField
            End Get
            Set
                ' A schedule reference stored separately from the start and end dates below, with
                ' no cross-check between them.
                Me.revRecScheduleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property revRecStartDate() As Date
            Get
                Return Me.revRecStartDateField
            End Get
            Set
                ' No check that the start precedes revRecEndDate. Both dates are stored exactly as
                ' assigned.
                Me.revRecStartDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property revRecStartDateSpecified() As Boolean
            Get
                Return Me.revRecStartDateFieldSpecified
            End Get
            Set
                ' Must be True for a start date to be sent, including a real date that was
                ' deliberately assigned.
                Me.revRecStartDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property revRecEndDate() As Date
            Get
                Return Me.revRecEndDateField
            End Get
            Set
                ' As with the start date, the default 1 January 0001 is meaningless, so
                ' revRecEndDateSpecified decides whether anything is sent.
                Me.revRecEndDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property revRecEndDateSpecified() As Boolean
            Get
                Return Me.revRecEndDateFieldSpecified
            End Get
            Set
                ' Gates revRecEndDate on output, like the other flags.
                Me.revRecEndDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxCode() As RecordRef
            Get
                Return Me.taxCodeField
            End Get
            Set
                ' Same Nothing-omits rule as the other RecordRef members.
                Me.taxCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRate1() As Double
            Get
                Return Me.taxRate1Field
            End Get
            Set
                ' Tax rates are plain stored Doubles and do not feed tax1Amt. With taxRate1 = 8
                ' and amount = 100, tax1Amt stays 0 and is left out unless it is set and flagged.
                Me.taxRate1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate1Specified() As Boolean
            Get
                Return Me.taxRate1FieldSpecified
            End Get
            Set
                ' Gates taxRate1 on output, like the other flags.
                Me.taxRate1FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRate2() As Double
            Get
                Return Me.taxRate2Field
            End Get
            Set
                ' Stored independently of taxRate1. No total or combined rate is derived here.
                Me.taxRate2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate2Specified() As Boolean
            Get
                Return Me.taxRate2FieldSpecified
            End Get
            Set
                ' Gates taxRate2 on output, like the other flags.
                Me.taxRate2FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax1Amt() As Double
            Get
                Return Me.tax1AmtField
            End Get
            Set
                ' Never computed in this class. It holds whatever was assigned or read from a
                ' response.
                Me.tax1AmtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax1AmtSpecified() As Boolean
            Get
                Return Me.tax1AmtFieldSpecified
            End Get
            Set
                ' Must be True for tax1Amt to be written.
                Me.tax1AmtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grossAmt() As Double
            Get
                Return Me.grossAmtField
            End Get
            Set
                ' Not derived from amount and tax1Amt. A gross of 108 for an amount of 100 plus 8
                ' tax has to be assigned by the caller.
                Me.grossAmtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property grossAmtSpecified() As Boolean
            Get
                Return Me.grossAmtFieldSpecified
            End Get
            Set
                ' Gates grossAmt on output, like the other flags.
                Me.grossAmtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isTaxable() As Boolean
            Get
                Return Me.isTaxableField
            End Get
            Set
                ' Without isTaxableSpecified, a False here never distinguishes itself from an
                ' absent value.
                Me.isTaxableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isTaxableSpecified() As Boolean
            Get
                Return Me.isTaxableFieldSpecified
            End Get
            Set
                ' Gates isTaxable on output, like the other flags.
                Me.isTaxableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property giftCertFrom() As String
            Get
                ' The gift certificate members are plain strings with no Specified flags. Each one
                ' is written only when it is not Nothing.
                Return Me.giftCertFromField
            End Get
            Set
                Me.giftCertFromField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property giftCertRecipientName() As String
            Get
                Return Me.giftCertRecipientNameField
            End Get
            Set
                Me.giftCertRecipientNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property giftCertRecipientEmail() As String
            Get
                Return Me.giftCertRecipientEmailField
            End Get
            Set
                ' No format validation is done on the email text before it is serialized.
                Me.giftCertRecipientEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property giftCertMessage() As String
            Get
                Return Me.giftCertMessageField
            End Get
            Set
                Me.giftCertMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property giftCertNumber() As String
            Get
                Return Me.giftCertNumberField
            End Get
            Set
                ' Stored and returned as text without any checking.
                Me.giftCertNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vsoeSopGroup() As VsoeSopGroup
            Get
                Return Me.vsoeSopGroupField
            End Get
            Set
                ' Another enum field. Like costEstimateType, it is written only when
                ' vsoeSopGroupSpecified is True.
                Me.vsoeSopGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeSopGroupSpecified() As Boolean
            Get
                Return Me.vsoeSopGroupFieldSpecified
            End Get
            Set
                ' Gates vsoeSopGroup on output, like the other flags.
                Me.vsoeSopGroupFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vsoeIsEstimate() As Boolean
            Get
                Return Me.vsoeIsEstimateField
            End Get
            Set
                ' A Boolean that needs its Specified flag so that an explicit False can be sent.
                Me.vsoeIsEstimateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeIsEstimateSpecified() As Boolean
            Get
                Return Me.vsoeIsEstimateFieldSpecified
            End Get
            Set
                ' Gates vsoeIsEstimate on output, like the other flags.
                Me.vsoeIsEstimateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vsoePrice() As Double
            Get
                Return Me.vsoePriceField
            End Get
            Set
                ' Not tied to the ordinary price or rate. Each VSOE figure is stored
                ' independently.
                Me.vsoePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoePriceSpecified() As Boolean
            Get
                Return Me.vsoePriceFieldSpecified
            End Get
            Set
                ' Gates vsoePrice on output, like the other flags.
                Me.vsoePriceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vsoeAmount() As Double
            Get
                Return Me.vsoeAmountField
            End Get
            Set
                ' Stored as given. No allocation math happens in this class.
                Me.vsoeAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeAmountSpecified() As Boolean
            Get
                Return Me.vsoeAmountFieldSpecified
            End Get
            Set
                ' Gates vsoeAmount on output, like the other flags.
                Me.vsoeAmountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property altSalesAmt() As Double
            Get
                Return Me.altSalesAmtField
            End Get
            Set
                ' An alternate amount kept alongside amount and never reconciled with it here.
                Me.altSalesAmtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property altSalesAmtSpecified() As Boolean
            Get
                Return Me.altSalesAmtFieldSpecified
            End Get
            Set
                ' Gates altSalesAmt on output, like the other flags.
                Me.altSalesAmtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vsoeAllocation() As Double
            Get
                Return Me.vsoeAllocationField
            End Get
            Set
                ' Stored exactly as assigned. Nothing here checks allocations against vsoeAmount.
                Me.vsoeAllocationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeAllocationSpecified() As Boolean
            Get
                Return Me.vsoeAllocationFieldSpecified
            End Get
            Set
                ' Gates vsoeAllocation on output, like the other flags.
                Me.vsoeAllocationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vsoeDeferral() As VsoeDeferral
            Get
                Return Me.vsoeDeferralField
            End Get
            Set
                ' An enum value whose zero member is indistinguishable from an unset field, so it
                ' relies on vsoeDeferralSpecified.
                Me.vsoeDeferralField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeDeferralSpecified() As Boolean
            Get
                Return Me.vsoeDeferralFieldSpecified
            End Get
            Set
                ' Gates vsoeDeferral on output, like the other flags.
                Me.vsoeDeferralFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vsoePermitDiscount() As VsoePermitDiscount
            Get
                Return Me.vsoePermitDiscountField
            End Get
            Set
                ' An enum value, written only when vsoePermitDiscountSpecified is True.
                Me.vsoePermitDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoePermitDiscountSpecified() As Boolean
            Get
                Return Me.vsoePermitDiscountFieldSpecified
            End Get
            Set
                ' Gates vsoePermitDiscount on output, like the other flags.
                Me.vsoePermitDiscountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vsoeDelivered() As Boolean
            Get
                Return Me.vsoeDeliveredField
            End Get
            Set
                ' A Boolean paired with vsoeDeliveredSpecified, like the other flags in this
                ' class.
                Me.vsoeDeliveredField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vsoeDeliveredSpecified() As Boolean
            Get
                Return Me.vsoeDeliveredFieldSpecified
            End Get
            Set
                ' Gates vsoeDelivered on output, like the other flags.
                Me.vsoeDeliveredFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' Returns the array reference directly. Edits made through it are edits to this
                ' item's custom fields.
                Return Me.customFieldListField
            End Get
            Set
                ' Replacing the array with Nothing drops the customFieldList wrapper from the next
                ' serialized item.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ReturnAuthorizationSalesTeamList
        
        ''' <summary>
        ''' Team entries are written as repeated salesTeam sibling elements with no wrapper, because
        ''' the property carries XmlElement rather than XmlArray. A Nothing or empty array produces
        ''' no salesTeam elements.
        ''' </summary>
        Private salesTeamField() As ReturnAuthorizationSalesTeam
        
        ''' <summary>
        ''' Initialized to true to match DefaultValue(true) on the property. A message with no
        ''' replaceAll attribute therefore deserializes as true, and a new list writes no attribute.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("salesTeam")>  _
        Public Property salesTeam() As ReturnAuthorizationSalesTeam()
            Get
                ' Returns the array itself, so callers can change entries in place before the list
                ' is serialized.
                Return Me.salesTeamField
            End Get
            Set
                Me.salesTeamField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                ' Because the value equals the declared default, true is omitted from the XML and
                ' only replaceAll="false" is ever written. Changing the initializer without
                ' changing DefaultValue would break that pairing.
                Return Me.replaceAllField
            End Get
            Set
                ' Set this to False to have the attribute appear in the message. Any value
                ' assigned is kept exactly.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ReturnAuthorizationSalesTeam
        
        ''' <summary>
        ''' A reference to the team member's record. When it is Nothing, the employee element is
        ''' left out.
        ''' </summary>
        Private employeeField As RecordRef
        
        Private salesRoleField As RecordRef
        
        ''' <summary>
        ''' Whether this entry is marked primary. Nothing here checks that only one entry in a list
        ''' is primary.
        ''' </summary>
        Private isPrimaryField As Boolean
        
        Private isPrimaryFieldSpecified As Boolean
        
        ''' <summary>
        ''' Contribution is a plain Double with no range or total check. Two members at 60 each are
        ''' stored without complaint.
        ''' </summary>
        Private contributionField As Double
        
        Private contributionFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property employee() As RecordRef
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property salesRole() As RecordRef
            Get
                Return Me.salesRoleField
            End Get
            Set
                Me.salesRoleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isPrimary() As Boolean
            Get
                Return Me.isPrimaryField
            End Get
            Set
                ' The stored flag is written only when isPrimarySpecified is True.
                Me.isPrimaryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isPrimarySpecified() As Boolean
            Get
                Return Me.isPrimaryFieldSpecified
            End Get
            Set
                ' Lets an explicit isPrimary = False be sent rather than omitted.
                Me.isPrimaryFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contribution() As Double
            Get
                Return Me.contributionField
            End Get
            Set
                ' Stored as given. No percentage conversion or rounding happens here.
                Me.contributionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property contributionSpecified() As Boolean
            Get
                Return Me.contributionFieldSpecified
            End Get
            Set
                ' Gates contribution on output, like the other flags.
                Me.contributionFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class ReturnAuthorizationPartnersList
        
        ''' <summary>
        ''' Partner entries are serialized the same way as salesTeam: as repeated partners elements
        ''' directly under the list, with no wrapper.
        ''' </summary>
        Private partnersField() As Partners
        
        ''' <summary>
        ''' Same default-true initializer as the sales team list. It keeps deserialization of a
        ''' missing attribute and the DefaultValue omission rule in agreement.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("partners")>  _
        Public Property partners() As Partners()
            Get
                Return Me.partnersField
            End Get
            Set
                Me.partnersField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property replaceAll() As Boolean
            Get
                ' Returns the current setting. Only false causes a replaceAll attribute to be
                ' written for this list.
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
End Namespace
