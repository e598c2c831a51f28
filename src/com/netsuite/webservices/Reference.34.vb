' Holds the criteria for search requests as objects that XmlSerializer can turn into XML. One
' class carries time-bill filters. The other three group transaction search criteria, joins to
' related records, and result columns. Every member is a property over a private backing field
' with no logic, so nothing is validated, defaulted or cross-checked. Callers set only the
' criteria they need and hand the whole object graph to the serializer. The namespace on each
' class's XmlType attribute decides which schema namespace its serialized type belongs to.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Filters on time-bill records, typed in the common namespace rather than the sales
    ''' transactions namespace used by the three classes that follow. DebuggerStepThrough makes the
    ''' debugger skip these one-line accessors. DesignerCategory("code") keeps the designer in code
    ''' view.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class TimeBillSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Each backing field below holds one criterion, and its declared type is the only thing
        ''' that ties it to a kind of value: Boolean, multi-select, date, double, long, string or
        ''' enum multi-select. The class passes each criterion object through exactly as it was
        ''' assigned.
        ''' </summary>
        Private approvedField As SearchBooleanField
        
        Private billableField As SearchBooleanField
        
        ''' <summary>
        ''' The field takes a "Field" suffix so it never clashes with the public property, which has
        ''' to be written as [class] because Class is a Visual Basic keyword.
        ''' </summary>
        Private classField As SearchMultiSelectField
        
        Private customerField As SearchMultiSelectField
        
        ''' <summary>
        ''' This is one of three date criteria, alongside dateCreatedField and lastModifiedField.
        ''' Each is a separate SearchDateField, so filtering on one has no effect on the others.
        ''' </summary>
        Private dateField As SearchDateField
        
        Private dateCreatedField As SearchDateField
        
        Private departmentField As SearchMultiSelectField
        
        Private durationField As SearchDoubleField
        
        Private employeeField As SearchMultiSelectField
        
        Private exemptField As SearchBooleanField
        
        ''' <summary>
        ''' The external identifier can be filtered two ways: as a multi-select here, or as a string
        ''' criterion in the next field. They are stored independently, and nothing stops a caller
        ''' from setting both.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' The internal identifier has the same pairing: a multi-select here, and a long-valued
        ''' criterion in internalIdNumberField.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private itemField As SearchMultiSelectField
        
        Private lastModifiedField As SearchDateField
        
        Private locationField As SearchMultiSelectField
        
        Private memoField As SearchStringField
        
        Private paidByPayrollField As SearchBooleanField
        
        Private paidExternallyField As SearchBooleanField
        
        Private payItemField As SearchMultiSelectField
        
        Private productiveField As SearchBooleanField
        
        Private statusField As SearchBooleanField
        
        Private subsidiaryField As SearchMultiSelectField
        
        Private temporaryLocalJurisdictionField As SearchMultiSelectField
        
        Private temporaryStateJurisdictionField As SearchMultiSelectField
        
        ''' <summary>
        ''' This is the only enum multi-select criterion in the class. Every other multi-select uses
        ''' SearchMultiSelectField.
        ''' </summary>
        Private typeField As SearchEnumMultiSelectField
        
        Private utilizedField As SearchBooleanField
        
        ''' <summary>
        ''' Custom-field criteria are kept as an array rather than as typed fields, so any number of
        ''' them can be sent. Their serialized shape is set by the attribute on customFieldList.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        Public Property approved() As SearchBooleanField
            Get
                Return Me.approvedField
            End Get
            Set
                ' Stores whatever the caller passes, with no check. A later get returns that same
                ' value.
                Me.approvedField = value
            End Set
        End Property
        
        Public Property billable() As SearchBooleanField
            Get
                Return Me.billableField
            End Get
            Set
                Me.billableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Class keyword only in Visual Basic source. XmlSerializer still
        ''' uses the plain member name, so the element is written as class.
        ''' </summary>
        Public Property [class]() As SearchMultiSelectField
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property customer() As SearchMultiSelectField
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is also a Visual Basic keyword, hence [date]. The serialized element is named date.
        ''' </summary>
        Public Property [date]() As SearchDateField
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        Public Property dateCreated() As SearchDateField
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        Public Property department() As SearchMultiSelectField
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property duration() As SearchDoubleField
            Get
                Return Me.durationField
            End Get
            Set
                Me.durationField = value
            End Set
        End Property
        
        Public Property employee() As SearchMultiSelectField
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        Public Property exempt() As SearchBooleanField
            Get
                Return Me.exemptField
            End Get
            Set
                Me.exemptField = value
            End Set
        End Property
        
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with internalId: this form takes a long criterion instead of a multi-select list.
        ''' </summary>
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        Public Property lastModified() As SearchDateField
            Get
                Return Me.lastModifiedField
            End Get
            Set
                Me.lastModifiedField = value
            End Set
        End Property
        
        Public Property location() As SearchMultiSelectField
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        Public Property memo() As SearchStringField
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property paidByPayroll() As SearchBooleanField
            Get
                Return Me.paidByPayrollField
            End Get
            Set
                Me.paidByPayrollField = value
            End Set
        End Property
        
        Public Property paidExternally() As SearchBooleanField
            Get
                Return Me.paidExternallyField
            End Get
            Set
                Me.paidExternallyField = value
            End Set
        End Property
        
        Public Property payItem() As SearchMultiSelectField
            Get
                Return Me.payItemField
            End Get
            Set
                Me.payItemField = value
            End Set
        End Property
        
        Public Property productive() As SearchBooleanField
            Get
                Return Me.productiveField
            End Get
            Set
                Me.productiveField = value
            End Set
        End Property
        
        Public Property status() As SearchBooleanField
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property temporaryLocalJurisdiction() As SearchMultiSelectField
            Get
                Return Me.temporaryLocalJurisdictionField
            End Get
            Set
                Me.temporaryLocalJurisdictionField = value
            End Set
        End Property
        
        Public Property temporaryStateJurisdiction() As SearchMultiSelectField
            Get
                Return Me.temporaryStateJurisdictionField
            End Get
            Set
                Me.temporaryStateJurisdictionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Type is not a reserved word in Visual Basic .NET, so unlike [class] and [date] this
        ''' property needs no brackets.
        ''' </summary>
        Public Property type() As SearchEnumMultiSelectField
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property utilized() As SearchBooleanField
            Get
                Return Me.utilizedField
            End Get
            Set
                Me.utilizedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The array is written as a customFieldList wrapper element with one customField child per
        ''' entry. Each child is qualified with the core namespace instead of this class's common
        ''' namespace. If the property is Nothing, no wrapper is written. An empty array writes an
        ''' empty wrapper.
        ''' </summary>
        <XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The advanced form of an accounting-transaction search pairs a criteria object with a columns
    ''' object and can also name a saved search. It shares the sales transactions namespace with the
    ''' next two classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class AccountingTransactionSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' This holds the filter side of the request. Its type, AccountingTransactionSearch,
        ''' bundles basic criteria with joins to related records.
        ''' </summary>
        Private criteriaField As AccountingTransactionSearch
        
        ''' <summary>
        ''' This holds the columns side of the request, typed as the row class matching this search.
        ''' It is stored and serialized independently of criteria.
        ''' </summary>
        Private columnsField As AccountingTransactionSearchRow
        
        ''' <summary>
        ''' Both saved-search identifiers are plain strings. The XmlAttribute on their properties
        ''' makes them attributes of the search element rather than child elements.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As AccountingTransactionSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As AccountingTransactionSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is Nothing, no attribute is written. Nothing in this class relates savedSearchId
        ''' to savedSearchScriptId, so both, either or neither may be set.
        ''' </summary>
        <XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is serialized the same way as savedSearchId: a Nothing value writes no attribute.
        ''' </summary>
        <XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' These are the criteria for an accounting-transaction search: one object for the record's own
    ''' fields plus one object per joined record type. It inherits SearchRecord just as the advanced
    ''' class does, so either can be given where a SearchRecord is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class AccountingTransactionSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' This holds conditions on the accounting transaction itself. The three join fields that
        ''' follow carry conditions on related records, each as that record type's own basic search
        ''' class.
        ''' </summary>
        Private basicField As AccountingTransactionSearchBasic
        
        ''' <summary>
        ''' Joins to accounts, expressed through AccountSearchBasic.
        ''' </summary>
        Private accountJoinField As AccountSearchBasic
        
        ''' <summary>
        ''' Joins to revenue recognition schedules through RevRecScheduleSearchBasic.
        ''' </summary>
        Private revRecScheduleJoinField As RevRecScheduleSearchBasic
        
        ''' <summary>
        ''' Joins to the general transaction record through TransactionSearchBasic. The filter set
        ''' is the one TransactionSearch uses, reused here as a join.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        Public Property basic() As AccountingTransactionSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property accountJoin() As AccountSearchBasic
            Get
                Return Me.accountJoinField
            End Get
            Set
                Me.accountJoinField = value
            End Set
        End Property
        
        Public Property revRecScheduleJoin() As RevRecScheduleSearchBasic
            Get
                Return Me.revRecScheduleJoinField
            End Get
            Set
                Me.revRecScheduleJoinField = value
            End Set
        End Property
        
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This has the same shape as AccountingTransactionSearchAdvanced, but criteria and columns are
    ''' typed for the general transaction search instead. The two classes share no code, so a change
    ''' to one does not reach the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class TransactionSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' This holds the filter side, typed as TransactionSearch. Swapping in the
        ''' accounting-transaction types would not compile, because each property takes only its own
        ''' type.
        ''' </summary>
        Private criteriaField As TransactionSearch
        
        ''' <summary>
        ''' This holds the columns side, typed as TransactionSearchRow to match the criteria above.
        ''' </summary>
        Private columnsField As TransactionSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As TransactionSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As TransactionSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is serialized as an attribute of the search element. A Nothing value leaves the
        ''' attribute out.
        ''' </summary>
        <XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is independent of savedSearchId. The class checks neither value nor how they
        ''' combine.
        ''' </summary>
        <XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
End Namespace
