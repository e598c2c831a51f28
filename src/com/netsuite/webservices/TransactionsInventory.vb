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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class InventoryTransfer
        Inherits Record
        
        ''' <summary>
        ''' Models inventory transfer and adjustment data for XML serialization. An
        ''' InventoryTransfer record carries header values plus an InventoryTransferInventoryList,
        ''' whose inventory array is written as repeated inventory elements of
        ''' InventoryTransferInventory lines, while InventoryAdjustmentInventory is a separate line
        ''' type that has its own location, memo and department. The date and quantities are value
        ''' types, so each pairs with an XmlIgnore'd Specified flag that must be True for the value
        ''' to be sent. All state lives in private fields behind pass-through properties that the
        ''' serializer drives in no required order.
        ''' </summary>
        Private tranDateField As Date
        
        ''' <summary>
        ''' tranDate is written only while this is True: setting a date without setting
        ''' tranDateSpecified sends no tranDate, and after reading, False means tranDate merely
        ''' holds Date's default.
        ''' </summary>
        Private tranDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other reference-typed members, a Nothing value leaves the element out of the
        ''' XML.
        ''' </summary>
        Private locationField As RecordRef
        
        Private transferLocationField As RecordRef
        
        Private memoField As String
        
        ''' <summary>
        ''' Nothing means no inventoryList element is written, so no lines accompany the record.
        ''' </summary>
        Private inventoryListField As InventoryTransferInventoryList
        
        ''' <summary>
        ''' The XmlAttribute mark writes internalId as an attribute of the record element rather
        ''' than as a child element; Nothing omits the attribute.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Also written as an attribute; internalId and externalId are independent, and either,
        ''' both or neither may be set.
        ''' </summary>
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
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transferLocation() As RecordRef
            Get
                Return Me.transferLocationField
            End Get
            Set
                Me.transferLocationField = value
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
        Public Property inventoryList() As InventoryTransferInventoryList
            Get
                Return Me.inventoryListField
            End Get
            Set
                Me.inventoryListField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class InventoryTransferInventoryList
        
        ''' <summary>
        ''' With XmlElement("inventory") on the array, each entry becomes its own inventory element
        ''' directly inside the list element, with no extra wrapper; a Nothing array writes no
        ''' inventory elements.
        ''' </summary>
        Private inventoryField() As InventoryTransferInventory
        
        ''' <summary>
        ''' Starting True matches DefaultValue(true), so a new list omits the replaceAll attribute
        ''' and only an explicit False is ever written; after reading, an absent attribute leaves
        ''' this True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("inventory")>  _
        Public Property inventory() As InventoryTransferInventory()
            Get
                Return Me.inventoryField
            End Get
            Set
                Me.inventoryField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class InventoryTransferInventory
        
        Private itemField As RecordRef
        
        ''' <summary>
        ''' Example: adjustQtyBy = 2.5 with adjustQtyBySpecified = True writes 2.5; with the flag
        ''' False the element is omitted although 2.5 is stored.
        ''' </summary>
        Private adjustQtyByField As Double
        
        Private adjustQtyByFieldSpecified As Boolean
        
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
        Public Property adjustQtyBy() As Double
            Get
                Return Me.adjustQtyByField
            End Get
            Set
                Me.adjustQtyByField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property adjustQtyBySpecified() As Boolean
            Get
                ' Set True by the serializer when the line it read had an adjustQtyBy element;
                ' otherwise adjustQtyBy reads 0 with no meaning.
                Return Me.adjustQtyByFieldSpecified
            End Get
            Set
                Me.adjustQtyByFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class InventoryAdjustmentInventory
        
        ''' <summary>
        ''' This line type keeps its own item, location and department references, each omitted from
        ''' the XML when Nothing.
        ''' </summary>
        Private itemField As RecordRef
        
        Private locationField As RecordRef
        
        Private adjustQtyByField As Double
        
        ''' <summary>
        ''' Plays the same role as on InventoryTransferInventory: only while True is adjustQtyBy
        ''' written.
        ''' </summary>
        Private adjustQtyByFieldSpecified As Boolean
        
        Private memoField As String
        
        Private departmentField As RecordRef
        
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
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjustQtyBy() As Double
            Get
                Return Me.adjustQtyByField
            End Get
            Set
                ' Setting the quantity does not set adjustQtyBySpecified; both must be assigned
                ' for the value to be sent.
                Me.adjustQtyByField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property adjustQtyBySpecified() As Boolean
            Get
                Return Me.adjustQtyByFieldSpecified
            End Get
            Set
                Me.adjustQtyByFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As String
            Get
                ' A Nothing memo writes no memo element; an empty string still writes an empty
                ' one.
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
                ' Stores the given reference as-is; assigning Nothing removes the department
                ' element from later output.
                Me.departmentField = value
            End Set
        End Property
    End Class
    
End Namespace
