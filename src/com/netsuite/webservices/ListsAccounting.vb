Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class InventoryItem
        Inherits Record
        
        ''' <summary>
        ''' Reference-typed string fields need no Specified partner. A Nothing value is simply not
        ''' written, while an empty string still produces an empty itemId element.
        ''' </summary>
        Private itemIdField As String
        
        Private displayNameField As String
        
        ''' <summary>
        ''' A Double can never be Nothing, so whether cost is sent is tracked separately by
        ''' costFieldSpecified. An unset cost and an explicit zero cost both hold 0 here.
        ''' </summary>
        Private costField As Double
        
        ''' <summary>
        ''' This flag is paired with costField through the serializer's xxxSpecified naming rule.
        ''' When False, cost is skipped on output even if it is nonzero. On input it becomes True
        ''' only when a cost element was present. Example: cost = 12.5 with costSpecified still
        ''' False sends no cost at all.
        ''' </summary>
        Private costFieldSpecified As Boolean
        
        Private manufacturerField As String
        
        Private mpnField As String
        
        Private averageCostField As Double
        
        Private averageCostFieldSpecified As Boolean
        
        Private lastPurchasePriceField As Double
        
        Private lastPurchasePriceFieldSpecified As Boolean
        
        Private quantityOnHandField As Double
        
        Private quantityOnHandFieldSpecified As Boolean
        
        Private totalValueField As Double
        
        Private totalValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the nested per-location list. When Nothing, no locationsList element is written.
        ''' When set, the list carries its own replaceAll attribute alongside its rows.
        ''' </summary>
        Private locationsListField As InventoryItemLocationsList
        
        ''' <summary>
        ''' internalId and externalId are rendered as XML attributes on the item element rather than
        ''' as child elements, because their properties carry XmlAttribute. A Nothing value omits
        ''' the attribute.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property itemId() As String
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property displayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cost() As Double
            Get
                Return Me.costField
            End Get
            Set
                ' Setting cost does not touch costSpecified. Callers must set both, or the value
                ' stays out of the XML.
                Me.costField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property costSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML. The serializer only consults it
                ' to decide whether cost is emitted.
                Return Me.costFieldSpecified
            End Get
            Set
                Me.costFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property manufacturer() As String
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mpn() As String
            Get
                Return Me.mpnField
            End Get
            Set
                Me.mpnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property averageCost() As Double
            Get
                Return Me.averageCostField
            End Get
            Set
                ' This property follows the same two-step rule as cost. It needs
                ' averageCostSpecified = True as well before averageCost is written.
                Me.averageCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property averageCostSpecified() As Boolean
            Get
                Return Me.averageCostFieldSpecified
            End Get
            Set
                Me.averageCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastPurchasePrice() As Double
            Get
                Return Me.lastPurchasePriceField
            End Get
            Set
                ' lastPurchasePrice is stored exactly as assigned. Nothing in this class derives
                ' it from averageCost or cost.
                Me.lastPurchasePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastPurchasePriceSpecified() As Boolean
            Get
                Return Me.lastPurchasePriceFieldSpecified
            End Get
            Set
                Me.lastPurchasePriceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnHand() As Double
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                ' This is the item-wide figure. The per-location quantities in
                ' InventoryItemLocations are separate fields, and nothing here sums them into this
                ' value or checks them against it.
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
                Me.quantityOnHandFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalValue() As Double
            Get
                Return Me.totalValueField
            End Get
            Set
                ' Stored as given, with no link in this class between totalValue, quantityOnHand
                ' and averageCost. For example, 10 units at an average cost of 2.5 does not set
                ' totalValue to 25; a caller wanting 25 sent must assign it and set
                ' totalValueSpecified.
                Me.totalValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalValueSpecified() As Boolean
            Get
                ' When False, totalValue is omitted even if it holds a nonzero number left over
                ' from an earlier assignment.
                Return Me.totalValueFieldSpecified
            End Get
            Set
                Me.totalValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationsList() As InventoryItemLocationsList
            Get
                Return Me.locationsListField
            End Get
            Set
                ' Replaces the whole list object, including its replaceAll setting. Assigning
                ' Nothing drops the locationsList element.
                Me.locationsListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                ' Stored verbatim and written as an attribute. No format or uniqueness check is
                ' made here.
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
                ' Like internalId, this is emitted as an attribute only when it is not Nothing.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class InventoryItemLocationsList
        
        ''' <summary>
        ''' The property's XmlElement name makes the serializer write these as repeated locations
        ''' elements directly under locationsList, with no extra wrapper. A Nothing or zero-length
        ''' array writes no locations elements.
        ''' </summary>
        Private locationsField() As InventoryItemLocations
        
        ''' <summary>
        ''' The initializer makes True the value for a new list and for any incoming XML that omits
        ''' the replaceAll attribute.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("locations")>  _
        Public Property locations() As InventoryItemLocations()
            Get
                Return Me.locationsField
            End Get
            Set
                ' Takes the caller's array reference as is. Later changes to that array's elements
                ' are seen at serialization time.
                Me.locationsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                ' DefaultValue(true) tells XmlSerializer to skip the attribute when it equals
                ' True. On the wire, replaceAll therefore appears only as replaceAll="false". It
                ' must stay in step with the field initializer, or absent attributes would read
                ' back as a different value from the one omitted.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class InventoryItemLocations
        
        ''' <summary>
        ''' Identifies which location the row describes. Unlike the two quantities, it has no
        ''' Specified partner.
        ''' </summary>
        Private locationIdField As RecordRef
        
        Private quantityOnHandField As Double
        
        ''' <summary>
        ''' Must be True for this row's quantityOnHand to be written. A row with both flags False
        ''' and no locationId serializes as an empty locations element.
        ''' </summary>
        Private quantityOnHandFieldSpecified As Boolean
        
        Private quantityOnOrderField As Double
        
        ''' <summary>
        ''' This is the independent presence flag for quantityOnOrder. A row can send on-order
        ''' without on-hand, or the reverse.
        ''' </summary>
        Private quantityOnOrderFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property locationId() As RecordRef
            Get
                Return Me.locationIdField
            End Get
            Set
                Me.locationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnHand() As Double
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                ' The per-location value is stored unchecked. Negative or fractional numbers pass
                ' through to the XML unchanged.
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
                Me.quantityOnHandFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnOrder() As Double
            Get
                Return Me.quantityOnOrderField
            End Get
            Set
                ' quantityOnOrder is stored as assigned. Nothing in this class relates it to
                ' quantityOnHand.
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
                ' XmlIgnore keeps this flag out of the XML. The serializer sets it to True on
                ' input only when the row had a quantityOnOrder element.
                Me.quantityOnOrderFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class NonInventoryResaleItem
        Inherits Record
        
        ''' <summary>
        ''' Boolean fields also need a Specified partner, because False is both the default and a
        ''' meaningful value. isTaxableSpecified must be True to send isTaxable = False explicitly.
        ''' </summary>
        Private isTaxableField As Boolean
        
        Private isTaxableFieldSpecified As Boolean
        
        ''' <summary>
        ''' The enum field starts at its zero value. costEstimateTypeFieldSpecified alone decides
        ''' whether that value, or any assigned one, is sent.
        ''' </summary>
        Private costEstimateTypeField As ItemCostEstimateType
        
        Private costEstimateTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like cost, a numeric estimate of 0 is only sent when costEstimateSpecified is True.
        ''' </summary>
        Private costEstimateField As Double
        
        Private costEstimateFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field is paired with itemCarrierFieldSpecified in the same way as the numeric
        ''' fields.
        ''' </summary>
        Private itemCarrierField As ShippingCarrier
        
        Private itemCarrierFieldSpecified As Boolean
        
        ''' <summary>
        ''' shippingCost and handlingCost are stored and flagged separately. Nothing here adds them
        ''' to cost or rate.
        ''' </summary>
        Private shippingCostField As Double
        
        Private shippingCostFieldSpecified As Boolean
        
        Private handlingCostField As Double
        
        Private handlingCostFieldSpecified As Boolean
        
        ''' <summary>
        ''' This class repeats InventoryItem's itemId, displayName, cost, manufacturer and mpn
        ''' members rather than sharing them through a common type. A change to one class's mapping
        ''' does not carry over to the other.
        ''' </summary>
        Private itemIdField As String
        
        Private displayNameField As String
        
        Private costField As Double
        
        Private costFieldSpecified As Boolean
        
        Private manufacturerField As String
        
        Private mpnField As String
        
        ''' <summary>
        ''' rate is a single Double kept apart from pricingMatrix. The class does not reconcile a
        ''' flat rate with matrix prices.
        ''' </summary>
        Private rateField As Double
        
        Private rateFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field follows the same presence rule as the other Doubles: vsoePriceFieldSpecified
        ''' must be True for the value to appear.
        ''' </summary>
        Private vsoePriceField As Double
        
        Private vsoePriceFieldSpecified As Boolean
        
        ''' <summary>
        ''' receiptAmount is serialized only with receiptAmountSpecified set. It has no computed
        ''' relation to the other amounts here.
        ''' </summary>
        Private receiptAmountField As Double
        
        Private receiptAmountFieldSpecified As Boolean
        
        ''' <summary>
        ''' pricesIncludeTax is carried as a flag only. The amounts in this class are not adjusted
        ''' by it.
        ''' </summary>
        Private pricesIncludeTaxField As Boolean
        
        Private pricesIncludeTaxFieldSpecified As Boolean
        
        Private useMarginalRatesField As Boolean
        
        Private useMarginalRatesFieldSpecified As Boolean
        
        ''' <summary>
        ''' dontShowPrice needs its Specified flag set to send False explicitly. Otherwise the
        ''' element is simply absent.
        ''' </summary>
        Private dontShowPriceField As Boolean
        
        Private dontShowPriceFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the nested pricing matrix. When Nothing, no pricingMatrix element is written, and
        ''' the matrix's replaceAll attribute is not sent either.
        ''' </summary>
        Private pricingMatrixField As PricingMatrix
        
        ''' <summary>
        ''' Rendered as an attribute on the item element, like InventoryItem.internalId.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property isTaxable() As Boolean
            Get
                Return Me.isTaxableField
            End Get
            Set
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
                ' Setting isTaxable alone leaves this False. Both must be assigned for the element
                ' to be written.
                Me.isTaxableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property costEstimateType() As ItemCostEstimateType
            Get
                Return Me.costEstimateTypeField
            End Get
            Set
                ' Stored without a range check. An enum value outside the defined members would
                ' still reach the serializer.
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
                ' When False, costEstimateType is left out even after an assignment.
                Me.costEstimateTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property costEstimate() As Double
            Get
                Return Me.costEstimateField
            End Get
            Set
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
                Me.costEstimateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemCarrier() As ShippingCarrier
            Get
                Return Me.itemCarrierField
            End Get
            Set
                ' Assigning a carrier does not set itemCarrierSpecified. The two must be set
                ' together.
                Me.itemCarrierField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property itemCarrierSpecified() As Boolean
            Get
                Return Me.itemCarrierFieldSpecified
            End Get
            Set
                Me.itemCarrierFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shippingCost() As Double
            Get
                Return Me.shippingCostField
            End Get
            Set
                Me.shippingCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shippingCostSpecified() As Boolean
            Get
                Return Me.shippingCostFieldSpecified
            End Get
            Set
                Me.shippingCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property handlingCost() As Double
            Get
                Return Me.handlingCostField
            End Get
            Set
                Me.handlingCostField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property handlingCostSpecified() As Boolean
            Get
                Return Me.handlingCostFieldSpecified
            End Get
            Set
                Me.handlingCostFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemId() As String
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property displayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cost() As Double
            Get
                Return Me.costField
            End Get
            Set
                ' Independent of costEstimate and costEstimateType. Nothing here chooses between
                ' them.
                Me.costField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property costSpecified() As Boolean
            Get
                Return Me.costFieldSpecified
            End Get
            Set
                Me.costFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property manufacturer() As String
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mpn() As String
            Get
                Return Me.mpnField
            End Get
            Set
                Me.mpnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                ' The rate is stored as given. Example: rate = 20 with rateSpecified True sends 20
                ' even if pricingMatrix holds other prices.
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
        Public Property vsoePrice() As Double
            Get
                Return Me.vsoePriceField
            End Get
            Set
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
                ' When False, vsoePrice is omitted whatever number the field holds.
                Me.vsoePriceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property receiptAmount() As Double
            Get
                Return Me.receiptAmountField
            End Get
            Set
                Me.receiptAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property receiptAmountSpecified() As Boolean
            Get
                Return Me.receiptAmountFieldSpecified
            End Get
            Set
                Me.receiptAmountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pricesIncludeTax() As Boolean
            Get
                Return Me.pricesIncludeTaxField
            End Get
            Set
                Me.pricesIncludeTaxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pricesIncludeTaxSpecified() As Boolean
            Get
                Return Me.pricesIncludeTaxFieldSpecified
            End Get
            Set
                ' Only this flag decides whether pricesIncludeTax, True or False, is written.
                Me.pricesIncludeTaxFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property useMarginalRates() As Boolean
            Get
                Return Me.useMarginalRatesField
            End Get
            Set
                Me.useMarginalRatesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property useMarginalRatesSpecified() As Boolean
            Get
                Return Me.useMarginalRatesFieldSpecified
            End Get
            Set
                Me.useMarginalRatesFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dontShowPrice() As Boolean
            Get
                Return Me.dontShowPriceField
            End Get
            Set
                ' Stored as assigned. dontShowPriceSpecified still controls whether it is written.
                Me.dontShowPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dontShowPriceSpecified() As Boolean
            Get
                Return Me.dontShowPriceFieldSpecified
            End Get
            Set
                Me.dontShowPriceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pricingMatrix() As PricingMatrix
            Get
                Return Me.pricingMatrixField
            End Get
            Set
                ' Replaces the whole matrix, including its replaceAll flag and every pricing
                ' entry.
                Me.pricingMatrixField = value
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
                ' The value is emitted as an attribute only when not Nothing. An empty string
                ' still yields an empty attribute.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class PricingMatrix
        
        ''' <summary>
        ''' The property's XmlElement name makes the serializer write each entry as a repeated
        ''' pricing element directly inside pricingMatrix. A Nothing or empty array writes none.
        ''' </summary>
        Private pricingField() As Pricing
        
        ''' <summary>
        ''' True is the starting value and the value read back when incoming XML omits the
        ''' attribute.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("pricing")>  _
        Public Property pricing() As Pricing()
            Get
                Return Me.pricingField
            End Get
            Set
                Me.pricingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                ' With DefaultValue(true), the attribute is written only when this returns False.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class Pricing
        
        ''' <summary>
        ''' The property uses XmlArrayItem rather than XmlElement. The array is therefore wrapped in
        ''' a priceList element whose children are named price.
        ''' </summary>
        Private priceListField() As Price
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("price", IsNullable:=false)>  _
        Public Property priceList() As Price()
            Get
                ' Returns the stored array. The serializer walks it in index order, so entry order
                ' in the XML follows array order.
                Return Me.priceListField
            End Get
            Set
                ' Because the item mapping is declared with IsNullable false, Nothing entries in
                ' this array are not written as xsi:nil price elements.
                Me.priceListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class Price
        
        ''' <summary>
        ''' value is an element while quantity is an attribute. Each has its own Specified flag.
        ''' </summary>
        Private valueField As Double
        
        Private valueFieldSpecified As Boolean
        
        ''' <summary>
        ''' The quantity is kept as a Double, so fractional quantities such as 2.5 are stored and
        ''' sent unchanged.
        ''' </summary>
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property value() As Double
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value is the implicit setter parameter, which shadows the
                ' property of the same name. The line stores the incoming number rather than
                ' calling the property again.
                Me.valueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                ' Must be True for the value element to appear. A price with only
                ' quantitySpecified set serializes as an element carrying just the quantity
                ' attribute.
                Me.valueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property quantity() As Double
            Get
                ' Written as a quantity attribute on the price element, and left off while
                ' quantitySpecified is False. Example: value 9.99 with valueSpecified True, and
                ' quantity 0 with quantitySpecified False, yields a price element holding only the
                ' value child.
                Return Me.quantityField
            End Get
            Set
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
                ' The serializer also reads this flag for attributes. On input it is set only when
                ' the quantity attribute was present.
                Me.quantityFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class LocationSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the basic criteria for a location search. As with the other search records, a
        ''' Nothing field means no basic element is sent.
        ''' </summary>
        Private basicField As LocationSearchBasic
        
        '''<remarks/>
        Public Property basic() As LocationSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Overwrites any earlier criteria. Nothing here merges the old and new values.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class DepartmentSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the basic criteria for a department search. The element is omitted until this is
        ''' assigned.
        ''' </summary>
        Private basicField As DepartmentSearchBasic
        
        '''<remarks/>
        Public Property basic() As DepartmentSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Accepts Nothing, which removes the basic element from the next serialized
                ' search.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class SubsidiarySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the basic criteria for a subsidiary search, serialized in the accounting namespace
        ''' set on this class.
        ''' </summary>
        Private basicField As SubsidiarySearchBasic
        
        '''<remarks/>
        Public Property basic() As SubsidiarySearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replaces the stored criteria outright. The last assignment before serialization
                ' wins.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class FairValuePriceSearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class GlobalAccountMappingSearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecScheduleSearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class SubsidiarySearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class ClassTranslation
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class ClassTranslationList
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class ExpenseCategoryRates
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class PresentationItem
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecTemplateRecurrence
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Enum LocationTimeZone
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_americaLosAngeles")>  _
        _americaLosAngeles
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_europeLondon")>  _
        _europeLondon
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Enum RevRecScheduleAmortizationType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_straightLineByEvenPeriods")>  _
        _straightLineByEvenPeriods
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_variable")>  _
        _variable
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Enum RevRecScheduleRecogIntervalSrc
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_revRecStartDateEndDate")>  _
        _revRecStartDateEndDate
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Enum RevRecScheduleRecurrenceType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_evenPeriods")>  _
        _evenPeriods
    End Enum
    
End Namespace
