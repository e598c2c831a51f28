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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemReceipt
        Inherits Record
        
        ''' <summary>
        ''' Models purchase-side transaction data for XML serialization. It covers an ItemReceipt
        ''' record with its ItemReceiptItemList of ItemReceiptItem lines, a PurchaseOrderItem line
        ''' type, and PurchaseOrderOrderStatus, whose members map to the XML tokens in their XmlEnum
        ''' attributes. Data only passes through property accessors into private fields and back out
        ''' through XmlSerializer; no member computes anything. Each Date and Double here, and the
        ''' itemReceive Boolean, has an XmlIgnore'd Specified companion, and only a True flag lets
        ''' the value reach the XML.
        ''' </summary>
        Private tranDateField As Date
        
        ''' <summary>
        ''' Only while this is True is tranDate written. After reading, False means the receipt came
        ''' without a date and tranDate holds Date's default.
        ''' </summary>
        Private tranDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain String, so Nothing is enough to leave tranId out and it needs no Specified flag.
        ''' </summary>
        Private tranIdField As String
        
        Private memoField As String
        
        ''' <summary>
        ''' Holds the receipt lines; Nothing writes no itemList element at all.
        ''' </summary>
        Private itemListField As ItemReceiptItemList
        
        ''' <summary>
        ''' internalId and externalId are written as XML attributes on the ItemReceipt element, and
        ''' a Nothing value omits its attribute.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                Me.tranDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateFieldSpecified
            End Get
            Set
                Me.tranDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                Me.tranIdField = value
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
        Public Property itemList() As ItemReceiptItemList
            Get
                Return Me.itemListField
            End Get
            Set
                Me.itemListField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemReceiptItemList
        
        ''' <summary>
        ''' XmlElement("item") writes each array entry as a separate item element directly under the
        ''' list element; an empty or Nothing array writes none.
        ''' </summary>
        Private itemField() As ItemReceiptItem
        
        ''' <summary>
        ''' The True initializer matches DefaultValue(true), so replaceAll appears in the XML only
        ''' when set to False, and a read list lacking the attribute keeps True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As ItemReceiptItem()
            Get
                ' Returns the array reference itself, so changing its entries changes what will be
                ' serialized.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemReceiptItem
        
        ''' <summary>
        ''' A Boolean can't be Nothing, so whether itemReceive is sent at all depends on
        ''' itemReceiveFieldSpecified, not on its value.
        ''' </summary>
        Private itemReceiveField As Boolean
        
        ''' <summary>
        ''' Example: itemReceive = False with this True writes an explicit False, while leaving this
        ''' False writes no itemReceive element; the two are distinct in the XML.
        ''' </summary>
        Private itemReceiveFieldSpecified As Boolean
        
        Private itemField As RecordRef
        
        Private locationField As RecordRef
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property itemReceive() As Boolean
            Get
                Return Me.itemReceiveField
            End Get
            Set
                ' Assigning itemReceive leaves itemReceiveSpecified unchanged, so both need
                ' setting.
                Me.itemReceiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property itemReceiveSpecified() As Boolean
            Get
                Return Me.itemReceiveFieldSpecified
            End Get
            Set
                ' The serializer sets this True when a read line contains itemReceive.
                Me.itemReceiveFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property item() As RecordRef
            Get
                ' Returns Nothing for a line that had no item element.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                ' A Nothing location writes no location element for this line.
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                ' Example: quantity = 4 needs quantitySpecified = True to be written; otherwise 4
                ' stays local and the element is omitted.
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
                ' After reading, False means the line had no quantity and quantity reads 0.
                Me.quantityFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PurchaseOrderItem
        
        ''' <summary>
        ''' PurchaseOrderItem follows the same patterns: a reference omitted when Nothing, and two
        ''' Double quantities that each have their own Specified flag.
        ''' </summary>
        Private itemField As RecordRef
        
        Private quantityReceivedField As Double
        
        ''' <summary>
        ''' Covers quantityReceived only; setting quantitySpecified does not cause quantityReceived
        ''' to be written.
        ''' </summary>
        Private quantityReceivedFieldSpecified As Boolean
        
        Private quantityField As Double
        
        ''' <summary>
        ''' Independent of quantityReceivedFieldSpecified, so either quantity can be sent without
        ''' the other.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Nothing description writes no element, so this String needs no Specified flag.
        ''' </summary>
        Private descriptionField As String
        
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
        Public Property quantityReceived() As Double
            Get
                Return Me.quantityReceivedField
            End Get
            Set
                ' Setting quantityReceived leaves quantityReceivedSpecified untouched.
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
                ' Set True by the serializer when quantityReceived was present in what it read.
                Me.quantityReceivedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                ' Setting quantity leaves quantitySpecified untouched, so the value is not sent
                ' until the flag is True.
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
                ' Must be True for quantity to be written; after reading, False means no quantity
                ' element came in.
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                ' Stored as given; an empty string still writes an empty description element,
                ' unlike Nothing.
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PurchaseOrderExpense
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.purchases_2016_1.transactions.webservices.netsuite.com")>  _
    Public Enum PurchaseOrderOrderStatus
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_pendingSupervisorApproval")>  _
        _pendingSupervisorApproval
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_pendingReceipt")>  _
        _pendingReceipt
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_rejectedBySupervisor")>  _
        _rejectedBySupervisor
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_partiallyReceived")>  _
        _partiallyReceived
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_pendingBillPartiallyReceived")>  _
        _pendingBillPartiallyReceived
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_pendingBilling")>  _
        _pendingBilling
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_fullyBilled")>  _
        _fullyBilled
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_closed")>  _
        _closed
    End Enum
    
End Namespace
