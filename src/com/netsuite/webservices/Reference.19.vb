' Four row classes carry arrays of typed column objects, and XmlSerializer maps each class to and
' from XML. Each class derives from SearchRowBasic and only stores arrays behind get/set
' properties, with no validation, conversion or computation. The XmlType attribute puts every
' class in the common namespace. Each XmlElement attribute fixes the exact, case-sensitive element
' name that a property reads and writes. The classes share no state and need no call order, and
' any property may be left as Nothing.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Holds five column arrays. DebuggerStepThrough makes the debugger step over these accessors,
    ''' and DesignerCategory("code") opens the class in code view rather than a designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberBinSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Stays Nothing until the setter or the serializer assigns it, so callers must check for
        ''' Nothing before indexing.
        ''' </summary>
        Private binNumberField() As SearchColumnSelectField
        
        Private inventoryNumberField() As SearchColumnStringField
        
        Private locationField() As SearchColumnSelectField
        
        ''' <summary>
        ''' A double column, stored as an array like every other field, so one row can carry several
        ''' values for the same column.
        ''' </summary>
        Private quantityAvailableField() As SearchColumnDoubleField
        
        Private quantityOnHandField() As SearchColumnDoubleField
        
        ''' <summary>
        ''' Because XmlElement sits on an array property, the serializer writes one binNumber
        ''' element per array item directly under the row, with no wrapper. A Nothing or empty array
        ''' writes no binNumber element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("binNumber")>  _
        Public Property binNumber() As SearchColumnSelectField()
            Get
                ' Returns the stored array itself rather than a copy, so changing an element
                ' through the result changes this row.
                Return Me.binNumberField
            End Get
            Set
                ' Stores the caller's array reference as given, including Nothing. Later changes
                ' the caller makes to that array show up here.
                Me.binNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("inventoryNumber")>  _
        Public Property inventoryNumber() As SearchColumnStringField()
            Get
                Return Me.inventoryNumberField
            End Get
            Set
                Me.inventoryNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("location")>  _
        Public Property location() As SearchColumnSelectField()
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name uses a capital A here, while InventoryNumberSearchRowBasic uses
        ''' quantityavailable. XML matching is case-sensitive, so the two names are not
        ''' interchangeable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("quantityAvailable")>  _
        Public Property quantityAvailable() As SearchColumnDoubleField()
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("quantityOnHand")>  _
        Public Property quantityOnHand() As SearchColumnDoubleField()
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                Me.quantityOnHandField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The widest row in this file. It mixes date, string, select, boolean and double columns with
    ''' a list of custom field columns, and every member is again a plain array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Date columns use their own column type, separate from the string and double columns
        ''' below.
        ''' </summary>
        Private expirationDateField() As SearchColumnDateField
        
        Private externalIdField() As SearchColumnStringField
        
        ''' <summary>
        ''' internalId is a select column here, while inventoryNumber beside it is a string column.
        ''' Code that reads these must use the matching column type for each.
        ''' </summary>
        Private internalIdField() As SearchColumnSelectField
        
        Private inventoryNumberField() As SearchColumnStringField
        
        ''' <summary>
        ''' The boolean column is named all lower-case, and its XmlElement name matches that casing
        ''' exactly.
        ''' </summary>
        Private isonhandField() As SearchColumnBooleanField
        
        Private itemField() As SearchColumnSelectField
        
        Private locationField() As SearchColumnSelectField
        
        Private memoField() As SearchColumnStringField
        
        Private quantityavailableField() As SearchColumnDoubleField
        
        Private quantityintransitField() As SearchColumnDoubleField
        
        Private quantityonhandField() As SearchColumnDoubleField
        
        Private quantityonorderField() As SearchColumnDoubleField
        
        ''' <summary>
        ''' Unlike the other fields, this array is serialized inside a wrapper element rather than
        ''' as repeated sibling elements.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' The element name expirationDate keeps its capital D, unlike the all-lower-case quantity
        ''' names further down.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("expirationDate")>  _
        Public Property expirationDate() As SearchColumnDateField()
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnStringField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("inventoryNumber")>  _
        Public Property inventoryNumber() As SearchColumnStringField()
            Get
                Return Me.inventoryNumberField
            End Get
            Set
                Me.inventoryNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isonhand")>  _
        Public Property isonhand() As SearchColumnBooleanField()
            Get
                Return Me.isonhandField
            End Get
            Set
                Me.isonhandField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SearchColumnSelectField()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("location")>  _
        Public Property location() As SearchColumnSelectField()
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("memo")>  _
        Public Property memo() As SearchColumnStringField()
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This name is all lower-case. Renaming the XmlElement string to match the casing in
        ''' InventoryNumberBinSearchRowBasic would stop existing XML from binding to this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("quantityavailable")>  _
        Public Property quantityavailable() As SearchColumnDoubleField()
            Get
                Return Me.quantityavailableField
            End Get
            Set
                Me.quantityavailableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("quantityintransit")>  _
        Public Property quantityintransit() As SearchColumnDoubleField()
            Get
                Return Me.quantityintransitField
            End Get
            Set
                Me.quantityintransitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("quantityonhand")>  _
        Public Property quantityonhand() As SearchColumnDoubleField()
            Get
                Return Me.quantityonhandField
            End Get
            Set
                Me.quantityonhandField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("quantityonorder")>  _
        Public Property quantityonorder() As SearchColumnDoubleField()
            Get
                Return Me.quantityonorderField
            End Get
            Set
                Me.quantityonorderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With only XmlArrayItem present, the serializer writes a customFieldList wrapper element
        ''' named after the property. Each item goes inside it as a customField element in the core
        ''' namespace. IsNullable:=false means a Nothing entry is left out rather than written as a
        ''' nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' Returns the live array, so adding to it means building a new array and assigning
                ' it through the setter.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The smallest row in this file, with four columns: two select columns, one boolean and one
    ''' string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class PricingGroupSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' externalId is declared as a select column here, whereas InventoryNumberSearchRowBasic
        ''' declares externalId as a string column. Code handling both rows cannot treat the two
        ''' properties as one type.
        ''' </summary>
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        ''' <summary>
        ''' Reads and writes repeated externalId elements in the common namespace, one per array
        ''' item, and writes none when the array is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnSelectField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' isInactive here and in CustomListSearchRowBasic shares one element name and one column
        ''' type. It is the only such boolean pairing in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Seven columns follow the same pattern. Two are boolean columns and four are string columns,
    ''' and owner is a select column like internalId.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class CustomListSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' A string column array. A row can hold several description values, each serialized as its
        ''' own element.
        ''' </summary>
        Private descriptionField() As SearchColumnStringField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' isOrdered is a boolean column. Its element name keeps the capital O, and XML using a
        ''' different casing will not bind to it.
        ''' </summary>
        Private isOrderedField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        Private ownerField() As SearchColumnSelectField
        
        Private scriptIdField() As SearchColumnStringField
        
        <System.Xml.Serialization.XmlElementAttribute("description")>  _
        Public Property description() As SearchColumnStringField()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isOrdered")>  _
        Public Property isOrdered() As SearchColumnBooleanField()
            Get
                Return Me.isOrderedField
            End Get
            Set
                Me.isOrderedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' owner is a select column, so it uses the same column type as internalId rather than the
        ''' string type used for name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("owner")>  _
        Public Property owner() As SearchColumnSelectField()
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' scriptId is stored and serialized like the other string columns, one scriptId element
        ''' per array item. As with every other property, a Nothing or empty array leaves no element
        ''' in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("scriptId")>  _
        Public Property scriptId() As SearchColumnStringField()
            Get
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class
End Namespace
