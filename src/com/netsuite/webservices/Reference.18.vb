' Holds the basic column values of search result rows for eight record kinds, each class deriving
' from SearchRowBasic and differing only in which columns it declares. Every column is an array of
' column-field objects behind a property whose getter returns the stored array and whose setter
' replaces it, with no checks or copying. XmlSerializer drives all of it: it reads the attribute
' metadata to map each property onto element names, fills the properties while reading a response
' and reads them back while writing a request. No state is shared between classes or instances,
' and nothing here requires calls in any order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Row of basic columns for a ManufacturingCostTemplate search. XmlType puts the type, and by
    ''' default its member elements, in the common urn namespace, so XML for these columns must use
    ''' that namespace to deserialize into this class. DebuggerStepThrough makes the debugger step
    ''' over these accessors, and DesignerCategory "code" opens the class in code view.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Backing array for externalId. After deserialization it stays Nothing, not an empty
        ''' array, when the response has no externalId element, so readers must check for Nothing
        ''' before indexing or reading Length.
        ''' </summary>
        Private externalIdField() As SearchColumnStringField
        
        ''' <summary>
        ''' internalId is a select column here, while externalId is a string column, so the two
        ''' identifiers deserialize into different column types.
        ''' </summary>
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private itemField() As SearchColumnSelectField
        
        Private memoField() As SearchColumnStringField
        
        Private nameField() As SearchColumnStringField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        ''' <summary>
        ''' Custom columns are the only ones in this class serialized inside a wrapper element; the
        ''' customFieldList property below sets that layout.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' XmlElement on an array property writes each entry as its own sibling externalId element
        ''' with no wrapper. For example, a two-entry array writes two consecutive externalId
        ''' elements, and reading collects repeated externalId elements back into one array of
        ''' matching length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnStringField()
            Get
                ' Returns the stored array itself, not a copy, so changes a caller makes to its
                ' entries show up in this row and in any later serialization.
                Return Me.externalIdField
            End Get
            Set
                ' Stores the caller's array reference as given. Nothing and an empty array both
                ' write no externalId elements, so the two cannot be told apart once serialized.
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
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' item is a select column, so each entry is a SearchColumnSelectField rather than plain
        ''' text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SearchColumnSelectField()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem with no XmlElement makes this a wrapped list: one customFieldList element
        ''' in the common namespace holding a customField child per entry, the children named in the
        ''' core namespace. IsNullable false means a Nothing entry is skipped rather than written as
        ''' a nil element. A Nothing array omits the wrapper entirely, while an empty array writes
        ''' an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' As with the other getters, callers get the live array, so editing an entry
                ' changes what this row serializes.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of basic columns for an ItemRevision search, carrying two date columns, effectiveDate
    ''' and obsoleteDate, beside the identity, item, memo and name columns. It declares no custom
    ''' field list, so custom columns in the XML have no property to land in.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ItemRevisionSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Date column backing array. Like every column field here it stays Nothing when the
        ''' element is absent from a response.
        ''' </summary>
        Private effectiveDateField() As SearchColumnDateField
        
        Private externalIdField() As SearchColumnStringField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private itemField() As SearchColumnSelectField
        
        Private memoField() As SearchColumnStringField
        
        Private nameField() As SearchColumnStringField
        
        ''' <summary>
        ''' Second date column of this row. It is independent of effectiveDate, and nothing here
        ''' checks how the two dates relate.
        ''' </summary>
        Private obsoleteDateField() As SearchColumnDateField
        
        ''' <summary>
        ''' Each entry becomes one effectiveDate element, and the deserializer accepts any number of
        ''' them, building an array of that length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("effectiveDate")>  _
        Public Property effectiveDate() As SearchColumnDateField()
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("memo")>  _
        Public Property memo() As SearchColumnStringField()
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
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
        ''' Serialized under the obsoleteDate element name in the common namespace. An element with
        ''' a different name or namespace is not bound to this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("obsoleteDate")>  _
        Public Property obsoleteDate() As SearchColumnDateField()
            Get
                ' Returns Nothing until the property is set or an obsoleteDate element is read.
                Return Me.obsoleteDateField
            End Get
            Set
                Me.obsoleteDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of basic columns for a CurrencyRate search: base and transaction currencies as select
    ''' columns, the effective date as a date column and the exchange rate as a double column.
    ''' Unlike the manufacturing cost template and item supply plan rows, it has no custom field
    ''' list, and it has no externalId column.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class CurrencyRateSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' baseCurrency and transactionCurrency are separate arrays of the same select type, and
        ''' only their element names distinguish them in the XML.
        ''' </summary>
        Private baseCurrencyField() As SearchColumnSelectField
        
        Private effectiveDateField() As SearchColumnDateField
        
        ''' <summary>
        ''' The exchange rate column is an array like the others, so one row can hold several rate
        ''' entries if the response repeats the element.
        ''' </summary>
        Private exchangeRateField() As SearchColumnDoubleField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private transactionCurrencyField() As SearchColumnSelectField
        
        <System.Xml.Serialization.XmlElementAttribute("baseCurrency")>  _
        Public Property baseCurrency() As SearchColumnSelectField()
            Get
                Return Me.baseCurrencyField
            End Get
            Set
                Me.baseCurrencyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("effectiveDate")>  _
        Public Property effectiveDate() As SearchColumnDateField()
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps exchangeRate elements to SearchColumnDoubleField entries, one entry per element
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("exchangeRate")>  _
        Public Property exchangeRate() As SearchColumnDoubleField()
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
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
        ''' Counterpart to baseCurrency. Nothing here relates an entry in one array to an entry in
        ''' the other by position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("transactionCurrency")>  _
        Public Property transactionCurrency() As SearchColumnSelectField()
            Get
                Return Me.transactionCurrencyField
            End Get
            Set
                Me.transactionCurrencyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of basic columns for an ItemSupplyPlan search, the widest class in this file with
    ''' fifteen properties. It pairs order data (type, order and receipt dates, created flag) with
    ''' quantities, item, location, subsidiary and units, and ends with the same wrapped custom
    ''' field list as the manufacturing cost template row.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ItemSupplyPlanSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' externalId here is a select column, while every other row in this file that has an
        ''' externalId uses a string column, so code reading externalId across row types cannot
        ''' treat the values alike.
        ''' </summary>
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private itemField() As SearchColumnSelectField
        
        Private lastModifiedDateField() As SearchColumnDateField
        
        Private locationField() As SearchColumnSelectField
        
        Private memoField() As SearchColumnStringField
        
        ''' <summary>
        ''' orderCreated is the only boolean column in this row.
        ''' </summary>
        Private orderCreatedField() As SearchColumnBooleanField
        
        Private orderDateField() As SearchColumnDateField
        
        Private orderTypeField() As SearchColumnSelectField
        
        ''' <summary>
        ''' quantity and quantityUom are kept as separate double arrays, and nothing here links an
        ''' entry in one to an entry in the other or in units, so any pairing by index is the
        ''' caller's choice.
        ''' </summary>
        Private quantityField() As SearchColumnDoubleField
        
        Private quantityUomField() As SearchColumnDoubleField
        
        Private receiptDateField() As SearchColumnDateField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        Private unitsField() As SearchColumnSelectField
        
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' The element name is still externalId, so the XML looks like the other rows' externalId
        ''' but is read into SearchColumnSelectField entries.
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
        
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SearchColumnSelectField()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' lastModifiedDate is one of three date columns in this row, alongside orderDate and
        ''' receiptDate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lastModifiedDate")>  _
        Public Property lastModifiedDate() As SearchColumnDateField()
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("orderCreated")>  _
        Public Property orderCreated() As SearchColumnBooleanField()
            Get
                Return Me.orderCreatedField
            End Get
            Set
                Me.orderCreatedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("orderDate")>  _
        Public Property orderDate() As SearchColumnDateField()
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' orderType is a select column, so its entries are SearchColumnSelectField objects rather
        ''' than a fixed enumeration.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("orderType")>  _
        Public Property orderType() As SearchColumnSelectField()
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("quantity")>  _
        Public Property quantity() As SearchColumnDoubleField()
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as repeated quantityUom elements, independent of the quantity elements above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("quantityUom")>  _
        Public Property quantityUom() As SearchColumnDoubleField()
            Get
                Return Me.quantityUomField
            End Get
            Set
                Me.quantityUomField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("receiptDate")>  _
        Public Property receiptDate() As SearchColumnDateField()
            Get
                Return Me.receiptDateField
            End Get
            Set
                Me.receiptDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' units is a select column and is not tied to either quantity array by anything in this
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("units")>  _
        Public Property units() As SearchColumnSelectField()
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapped layout as the manufacturing cost template custom list: a customFieldList
        ''' wrapper holding core-namespace customField items, with Nothing entries skipped on
        ''' output.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of basic columns for a CustomerMessage search, with description, name and preferred as
    ''' string columns besides the identity and inactive columns.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CustomerMessageSearchRowBasic
        Inherits SearchRowBasic
        
        Private descriptionField() As SearchColumnStringField
        
        Private externalIdField() As SearchColumnStringField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        ''' <summary>
        ''' preferred is typed as a string column, not a boolean one like isInactive, so its entries
        ''' are read as text and any comparison must be done on strings.
        ''' </summary>
        Private preferredField() As SearchColumnStringField
        
        ''' <summary>
        ''' Each description entry becomes one description element, and an absent element leaves the
        ''' array Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("description")>  _
        Public Property description() As SearchColumnStringField()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
        
        ''' <summary>
        ''' Bound to preferred elements in the common namespace. Since the type is
        ''' SearchColumnStringField, XML meant for a boolean column still deserializes here as text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("preferred")>  _
        Public Property preferred() As SearchColumnStringField()
            Get
                Return Me.preferredField
            End Get
            Set
                Me.preferredField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of basic columns for an OtherNameCategory search, limited to four columns: externalId,
    ''' internalId, isInactive and name. It declares no custom field list.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class OtherNameCategorySearchRowBasic
        Inherits SearchRowBasic
        
        Private externalIdField() As SearchColumnStringField
        
        Private internalIdField() As SearchColumnSelectField
        
        ''' <summary>
        ''' isInactive is the only non-string, non-select column in this row.
        ''' </summary>
        Private isInactiveField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' name is a string column, and a row may carry several name entries if the element
        ''' repeats.
        ''' </summary>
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
    ''' Row of basic columns for a Nexus search: country, state, description and the two
    ''' identifiers. country is an enum-select column while state is an ordinary select column, so
    ''' the two location parts deserialize into different column types.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class NexusSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' The only SearchColumnEnumSelectField column in this file.
        ''' </summary>
        Private countryField() As SearchColumnEnumSelectField
        
        Private descriptionField() As SearchColumnStringField
        
        Private externalIdField() As SearchColumnStringField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private stateField() As SearchColumnSelectField
        
        ''' <summary>
        ''' Each country element read becomes one entry of this array, and writing emits one country
        ''' element per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("country")>  _
        Public Property country() As SearchColumnEnumSelectField()
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("description")>  _
        Public Property description() As SearchColumnStringField()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
        
        ''' <summary>
        ''' state uses the same select column type as internalId, not the enum-select type of
        ''' country.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("state")>  _
        Public Property state() As SearchColumnSelectField()
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of basic columns for an ItemBinNumber search: bin and location as select columns and two
    ''' double quantity columns. It has neither an internalId nor an externalId column, unlike every
    ''' other row in this file except the currency rate row, which still has internalId.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class ItemBinNumberSearchRowBasic
        Inherits SearchRowBasic
        
        Private binNumberField() As SearchColumnSelectField
        
        Private locationField() As SearchColumnSelectField
        
        ''' <summary>
        ''' quantityAvailable and quantityOnHand are separate arrays, and nothing in this class
        ''' derives one from the other or checks that their lengths match.
        ''' </summary>
        Private quantityAvailableField() As SearchColumnDoubleField
        
        Private quantityOnHandField() As SearchColumnDoubleField
        
        ''' <summary>
        ''' binNumber is a select column, so each entry is a SearchColumnSelectField rather than
        ''' plain text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("binNumber")>  _
        Public Property binNumber() As SearchColumnSelectField()
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("quantityAvailable")>  _
        Public Property quantityAvailable() As SearchColumnDoubleField()
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last column of this row. Like the rest, it returns the live array and stays Nothing when
        ''' the response has no quantityOnHand element.
        ''' </summary>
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
    
End Namespace
