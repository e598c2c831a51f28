' Defines two data holders that XmlSerializer maps to and from SOAP elements in the sales
' transactions namespace: one line of an item fulfillment, and a list of ship groups. Each
' property only reads or writes its private backing field, with no checks, so any value given is
' stored as is, including Nothing. Each value-type member has a matching XmlIgnore'd Specified
' flag, which decides whether the element is written and records whether it was read;
' reference-type members are left out when they are Nothing. The two custom-field arrays are
' wrapped in a parent element with customField children from the core namespace. The ship group
' list writes its items directly and carries replaceAll as an attribute.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemFulfillmentItem
        
        ''' <summary>
        ''' String and RecordRef fields need no Specified flag, because XmlSerializer omits the
        ''' element when the reference is Nothing and leaves the field Nothing when the element is
        ''' absent.
        ''' </summary>
        Private jobNameField As String
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so a False here looks the same as a missing element unless
        ''' itemReceiveFieldSpecified is also checked; both must be set together for a value to be
        ''' sent.
        ''' </summary>
        Private itemReceiveField As Boolean
        
        Private itemReceiveFieldSpecified As Boolean
        
        Private itemNameField As String
        
        Private descriptionField As String
        
        Private locationField As RecordRef
        
        ''' <summary>
        ''' Setting onHand alone is not enough: while onHandFieldSpecified is False the serializer
        ''' skips the element, so a value such as 12.5 is not sent until onHandSpecified is also set
        ''' to True.
        ''' </summary>
        Private onHandField As Double
        
        Private onHandFieldSpecified As Boolean
        
        ''' <summary>
        ''' Example: quantity = 3 with quantitySpecified = True writes a quantity element holding 3.
        ''' Reading a line with no quantity element leaves quantity at 0 and quantitySpecified
        ''' False, which shows that the 0 was never sent.
        ''' </summary>
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private unitsDisplayField As String
        
        Private createPoField As String
        
        Private inventoryDetailField As InventoryDetail
        
        Private binNumbersField As String
        
        Private serialNumbersField As String
        
        Private poNumField As String
        
        Private itemField As RecordRef
        
        ''' <summary>
        ''' orderLine is a Long and maps to an XML long; after reading, a 0 here carries meaning
        ''' only if orderLineFieldSpecified is True.
        ''' </summary>
        Private orderLineField As Long
        
        Private orderLineFieldSpecified As Boolean
        
        Private quantityRemainingField As Double
        
        Private quantityRemainingFieldSpecified As Boolean
        
        ''' <summary>
        ''' The attribute on options wraps these references in an options element whose children are
        ''' named customField and belong to the core namespace rather than the sales one.
        ''' </summary>
        Private optionsField() As CustomFieldRef
        
        Private shipGroupField As Long
        
        Private shipGroupFieldSpecified As Boolean
        
        ''' <summary>
        ''' itemIsFulfilled follows the same rule as the other Booleans: it is written only when
        ''' itemIsFulfilledFieldSpecified is True.
        ''' </summary>
        Private itemIsFulfilledField As Boolean
        
        Private itemIsFulfilledFieldSpecified As Boolean
        
        Private shipAddressField As RecordRef
        
        Private shipMethodField As RecordRef
        
        ''' <summary>
        ''' Serialized in the same wrapped customField shape as options, but as its own element, so
        ''' the two arrays never merge.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        '''<remarks/>
        Public Property jobName() As String
            Get
                ' This getter, and every other accessor in both classes, passes the field through
                ' unchanged, with no validation or conversion.
                Return Me.jobNameField
            End Get
            Set
                Me.jobNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemReceive() As Boolean
            Get
                Return Me.itemReceiveField
            End Get
            Set
                Me.itemReceiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property itemReceiveSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML; XmlSerializer links it to
                ' itemReceive by the Specified suffix and uses it both when writing and when
                ' reading.
                Return Me.itemReceiveFieldSpecified
            End Get
            Set
                Me.itemReceiveFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemName() As String
            Get
                Return Me.itemNameField
            End Get
            Set
                Me.itemNameField = value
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
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property onHand() As Double
            Get
                Return Me.onHandField
            End Get
            Set
                Me.onHandField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property onHandSpecified() As Boolean
            Get
                Return Me.onHandFieldSpecified
            End Get
            Set
                Me.onHandFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Double
            Get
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
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property unitsDisplay() As String
            Get
                Return Me.unitsDisplayField
            End Get
            Set
                Me.unitsDisplayField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createPo() As String
            Get
                Return Me.createPoField
            End Get
            Set
                Me.createPoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryDetail() As InventoryDetail
            Get
                Return Me.inventoryDetailField
            End Get
            Set
                Me.inventoryDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property binNumbers() As String
            Get
                Return Me.binNumbersField
            End Get
            Set
                Me.binNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property serialNumbers() As String
            Get
                Return Me.serialNumbersField
            End Get
            Set
                Me.serialNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property poNum() As String
            Get
                Return Me.poNumField
            End Get
            Set
                Me.poNumField = value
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
                Me.orderLineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderLineSpecified() As Boolean
            Get
                Return Me.orderLineFieldSpecified
            End Get
            Set
                Me.orderLineFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityRemaining() As Double
            Get
                Return Me.quantityRemainingField
            End Get
            Set
                Me.quantityRemainingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityRemainingSpecified() As Boolean
            Get
                Return Me.quantityRemainingFieldSpecified
            End Get
            Set
                Me.quantityRemainingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property options() As CustomFieldRef()
            Get
                ' Returns the stored array reference itself, not a copy, so a caller that changes
                ' its elements changes this object's data too.
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipGroup() As Long
            Get
                ' This shipGroup is a single Long on the item line; it is separate from the
                ' TransactionShipGroup array of the same name in ItemFulfillmentShipGroupList.
                Return Me.shipGroupField
            End Get
            Set
                Me.shipGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shipGroupSpecified() As Boolean
            Get
                Return Me.shipGroupFieldSpecified
            End Get
            Set
                Me.shipGroupFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemIsFulfilled() As Boolean
            Get
                Return Me.itemIsFulfilledField
            End Get
            Set
                Me.itemIsFulfilledField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property itemIsFulfilledSpecified() As Boolean
            Get
                Return Me.itemIsFulfilledFieldSpecified
            End Get
            Set
                Me.itemIsFulfilledFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipAddress() As RecordRef
            Get
                Return Me.shipAddressField
            End Get
            Set
                Me.shipAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipMethod() As RecordRef
            Get
                Return Me.shipMethodField
            End Get
            Set
                Me.shipMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' As with options, Nothing here means the customFieldList element is left out
                ' entirely; an empty array still writes an empty wrapper element.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemFulfillmentShipGroupList
        
        ''' <summary>
        ''' The XmlElement attribute on shipGroup writes each array item as its own shipGroup
        ''' element directly inside the list element, with no wrapping array element; a Nothing
        ''' array writes no shipGroup elements.
        ''' </summary>
        Private shipGroupField() As TransactionShipGroup
        
        ''' <summary>
        ''' This initial true matches DefaultValue(true) on replaceAll. XmlSerializer omits the
        ''' attribute when the value equals true, and a list read without the attribute keeps this
        ''' initial true, so writing and reading agree.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipGroup")>  _
        Public Property shipGroup() As TransactionShipGroup()
            Get
                Return Me.shipGroupField
            End Get
            Set
                Me.shipGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                ' Because true is the default, the attribute appears in the output only when
                ' replaceAll is False, written as replaceAll="false".
                Return Me.replaceAllField
            End Get
            Set
                ' Assigning True after False returns the list to the default state, so a later
                ' serialization drops the attribute again rather than writing replaceAll="true".
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
End Namespace
