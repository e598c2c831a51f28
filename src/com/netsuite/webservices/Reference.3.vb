' Defines plain data holders that the .NET XmlSerializer maps to and from XML in the accounting
' lists namespace. Each list class wraps an array of entries, written as repeated elements, plus a
' replaceAll attribute. The entry class pairs its value-type properties with Specified flags so
' that unset values can be left out of the XML. The classes hold no logic: callers fill the
' properties and the serializer reads or writes them.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' The Namespace given here qualifies this type's elements, so it must match the namespace the
    ''' exchanged XML uses for them.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LotNumberedInventoryItemNumbersList
        
        Private numbersField() As LotNumberedInventoryItemNumbers
        
        ''' <summary>
        ''' The field starts at True to match the DefaultValue(true) below. XmlSerializer omits the
        ''' attribute when it equals that default, and a missing attribute on read leaves it True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' With no array wrapper, each array item is written as its own sibling numbers element
        ''' directly inside this list. A Nothing array writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("numbers")>  _
        Public Property numbers() As LotNumberedInventoryItemNumbers()
            Get
                Return Me.numbersField
            End Get
            Set
                Me.numbersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because of DefaultValue, only False is ever written out, as replaceAll="false".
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
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LotNumberedInventoryItemNumbers
        
        Private serialNumberField As RecordRef
        
        ''' <summary>
        ''' A Double cannot be Nothing. XmlSerializer writes this element only when
        ''' quantityOnHandSpecified is True and sets that flag when it reads the element, so setting
        ''' the value alone does not send it.
        ''' </summary>
        Private quantityOnHandField As Double
        
        Private quantityOnHandFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same Specified rule, which keeps the default Date value from being sent when
        ''' no date was set.
        ''' </summary>
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        Public Property serialNumber() As RecordRef
            Get
                Return Me.serialNumberField
            End Get
            Set
                Me.serialNumberField = value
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, while the serializer still finds it by
        ''' its name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityOnHandSpecified() As Boolean
            Get
                Return Me.quantityOnHandFieldSpecified
            End Get
            Set
                Me.quantityOnHandFieldSpecified = value
            End Set
        End Property
        
        Public Property expirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property expirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class PresentationItemList
        
        ''' <summary>
        ''' Follows the same pattern as the numbers list: each item becomes a sibling
        ''' presentationItem element.
        ''' </summary>
        Private presentationItemField() As PresentationItem
        
        Private replaceAllField As Boolean = true
        
        <System.Xml.Serialization.XmlElementAttribute("presentationItem")>  _
        Public Property presentationItem() As PresentationItem()
            Get
                Return Me.presentationItemField
            End Get
            Set
                Me.presentationItemField = value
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
    
End Namespace
