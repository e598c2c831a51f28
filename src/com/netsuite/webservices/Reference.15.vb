' Defines data classes that XmlSerializer converts to and from the XML of a SOAP web service. The
' classes are a custom transaction record with its header values, line list and custom fields, the
' wrapper that carries those lines, and an abstract base for custom field definitions. Each class
' only keeps values in private fields behind plain properties, while attributes set element names,
' namespaces and which values become XML attributes. Value-type members are paired with a Boolean
' flag, and the value is written only when its flag is True, so callers must set both.
' Reference-type members left as Nothing are left out of the XML.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Serialized as a complex type in the customization namespace and derived from Record, so it
    ''' can travel wherever a Record is expected. Nothing in the class checks or links its values;
    ''' any rule about which fields may be combined is left to the service.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomTransaction
        Inherits Record
        
        ''' <summary>
        ''' Holds DateTime.MinValue until assigned; that default only reaches the XML if
        ''' createdDateSpecified is also set to True.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Paired by name with createdDate: on writing, False makes the serializer drop the
        ''' createdDate element, and on reading the serializer sets it to True when the element is
        ''' present.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private customFormField As RecordRef
        
        Private tranTypeField As RecordRef
        
        Private tranIdField As String
        
        ''' <summary>
        ''' A Double has no empty state, so 0 cannot mean "not sent"; totalSpecified makes that
        ''' choice instead.
        ''' </summary>
        Private totalField As Double
        
        ''' <summary>
        ''' For example, total = 0 with this flag True writes a total element holding 0, while total
        ''' = 125.5 with it False writes no total element at all.
        ''' </summary>
        Private totalFieldSpecified As Boolean
        
        Private currencyField As RecordRef
        
        Private voidJournalField As RecordRef
        
        ''' <summary>
        ''' Follows the same pairing as total: the rate is sent only when exchangeRateSpecified is
        ''' True, whatever value it holds.
        ''' </summary>
        Private exchangeRateField As Double
        
        Private exchangeRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like the other dates, this one is sent only together with tranDateSpecified = True, so a
        ''' caller who assigns a date and forgets the flag sends nothing.
        ''' </summary>
        Private tranDateField As Date
        
        Private tranDateFieldSpecified As Boolean
        
        Private postingPeriodField As RecordRef
        
        Private memoField As String
        
        Private tranStatusField As RecordRef
        
        Private subsidiaryField As RecordRef
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        ''' <summary>
        ''' When Nothing, no lineList element is written; when set, its replaceAll attribute goes
        ''' with it.
        ''' </summary>
        Private lineListField As CustomTransactionLineList
        
        Private accountingBookDetailListField As AccountingBookDetailList
        
        ''' <summary>
        ''' Serialized as a wrapping customFieldList element whose items are customField elements in
        ''' the core namespace, unlike the class's own namespace.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Both identifiers are written as XML attributes on the record element rather than as
        ''' child elements, and each is left out when Nothing.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Only this flag controls whether createdDate is sent; assigning createdDate never
                ' sets it.
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranType() As RecordRef
            Get
                Return Me.tranTypeField
            End Get
            Set
                Me.tranTypeField = value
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
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                ' Set this to True whenever total is assigned a value meant for the service; the
                ' serializer does not infer it from the value.
                Me.totalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currency() As RecordRef
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property voidJournal() As RecordRef
            Get
                Return Me.voidJournalField
            End Get
            Set
                Me.voidJournalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exchangeRate() As Double
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exchangeRateSpecified() As Boolean
            Get
                Return Me.exchangeRateFieldSpecified
            End Get
            Set
                Me.exchangeRateFieldSpecified = value
            End Set
        End Property
        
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
        Public Property postingPeriod() As RecordRef
            Get
                Return Me.postingPeriodField
            End Get
            Set
                Me.postingPeriodField = value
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
        Public Property tranStatus() As RecordRef
            Get
                Return Me.tranStatusField
            End Get
            Set
                Me.tranStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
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
        Public Property lineList() As CustomTransactionLineList
            Get
                Return Me.lineListField
            End Get
            Set
                Me.lineListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountingBookDetailList() As AccountingBookDetailList
            Get
                Return Me.accountingBookDetailListField
            End Get
            Set
                Me.accountingBookDetailListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' Returns the array itself, so changes a caller makes to its elements show up in
                ' this record.
                Return Me.customFieldListField
            End Get
            Set
                ' The array is stored as given; IsNullable:=false on the items means null entries
                ' are not written as nil elements.
                Me.customFieldListField = value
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
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:customization_2016_1.setup.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CustomTransactionLineList
        
        ''' <summary>
        ''' Written without a wrapping element: each array entry becomes a customTransactionLine
        ''' element directly inside lineList.
        ''' </summary>
        Private customTransactionLineField() As CustomTransactionLine
        
        ''' <summary>
        ''' Starts as True to match the DefaultValue on replaceAll, so a document that leaves the
        ''' attribute out reads back as True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customTransactionLine")>  _
        Public Property customTransactionLine() As CustomTransactionLine()
            Get
                Return Me.customTransactionLineField
            End Get
            Set
                ' Nothing or an empty array writes no customTransactionLine elements, and combined
                ' with replaceAll = True that sends an empty line list.
                Me.customTransactionLineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                ' Because the declared default is True, the serializer writes the replaceAll
                ' attribute only when it is False, and a caller that wants to keep existing lines
                ' must set it to False.
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordCustomField)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:customization_2016_1.setup.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OtherCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionColumnCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemNumberCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionBodyCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemOptionCustomField))>  _
    Public MustInherit Class CustomFieldType
        Inherits Record
        
        ''' <summary>
        ''' The XmlInclude list on this class names nine derived types, so a reference typed as this
        ''' base can be written and read back as one of them with an xsi:type marker.
        ''' </summary>
        Private fieldTypeField As CustomizationFieldType
        
        ''' <summary>
        ''' Paired with fieldType: the enum value is sent only when this is True, since an enum,
        ''' like a Double, cannot be Nothing.
        ''' </summary>
        Private fieldTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Being a String, scriptId is simply left out of the XML when Nothing, with no flag to
        ''' set.
        ''' </summary>
        Private scriptIdField As String
        
        '''<remarks/>
        Public Property fieldType() As CustomizationFieldType
            Get
                Return Me.fieldTypeField
            End Get
            Set
                Me.fieldTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fieldTypeSpecified() As Boolean
            Get
                ' Derived classes inherit this pairing, so every subclass instance needs the flag
                ' set for its fieldType to reach the XML.
                Return Me.fieldTypeFieldSpecified
            End Get
            Set
                Me.fieldTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property scriptId() As String
            Get
                Return Me.scriptIdField
            End Get
            Set
                ' The value is stored unchanged; any rule about its format is not enforced here.
                Me.scriptIdField = value
            End Set
        End Property
    End Class
    
End Namespace
