' Defines the XML-serializable request objects for searching RevRec templates and RevRec schedules
' through a SOAP web service client. Each advanced search object holds a criteria object, a
' columns row object, and two optional saved-search identifiers written as XML attributes. Each
' criteria object holds a basic filter set for the record itself plus join filter sets, which
' reuse other records' Basic filter types. The caller builds this object graph through the
' property setters, and XmlSerializer then reads the public properties to produce the request
' body. No class shares state with another or needs its members called in any particular order.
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecTemplateSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the filter tree for the advanced search. Nothing here stops it from being left as
        ''' Nothing, in which case XmlSerializer omits the criteria element and this object sends no
        ''' filters.
        ''' </summary>
        Private criteriaField As RevRecTemplateSearch
        
        ''' <summary>
        ''' Selects the result columns. The setter stores the caller's reference, so later changes
        ''' to that same RevRecTemplateSearchRow instance still appear when the request is
        ''' serialized.
        ''' </summary>
        Private columnsField As RevRecTemplateSearchRow
        
        ''' <summary>
        ''' The XmlAttribute marker on the matching property writes this value on the search element
        ''' itself rather than as a child element. A Nothing value writes no attribute at all.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Nothing in this class checks whether one, both or neither of the two saved-search
        ''' identifiers is set. Each identifier is serialized independently of the other.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' The setter assigns without validation or copying, so the getter returns exactly the
        ''' instance that was last set.
        ''' </summary>
        Public Property criteria() As RevRecTemplateSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As RevRecTemplateSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Removing XmlAttribute here would turn the identifier into a child element and change the
        ''' shape of the serialized request.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecTemplateSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the template record's own fields. This is kept apart from the join below, so
        ''' the two filter sets can be filled or left empty independently.
        ''' </summary>
        Private basicField As RevRecTemplateSearchBasic
        
        ''' <summary>
        ''' A join filter typed as EmployeeSearchBasic. Setting it narrows templates through their
        ''' linked user, and leaving it Nothing leaves the join element out of the request.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As RevRecTemplateSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecScheduleSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Has the same shape as RevRecTemplateSearchAdvanced, but the fields are typed to schedule
        ''' criteria and schedule rows. Because of this, template objects cannot be assigned here
        ''' without a compile-time type error.
        ''' </summary>
        Private criteriaField As RevRecScheduleSearch
        
        Private columnsField As RevRecScheduleSearchRow
        
        ''' <summary>
        ''' Written as an XML attribute, like its template counterpart. The class does not check it
        ''' against savedSearchScriptId.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As RevRecScheduleSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As RevRecScheduleSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class RevRecScheduleSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the schedule's own fields. The type is RevRecScheduleSearchBasic, which is
        ''' defined at the end of this file.
        ''' </summary>
        Private basicField As RevRecScheduleSearchBasic
        
        ''' <summary>
        ''' This join and transactionJoin share the type TransactionSearchBasic and differ only in
        ''' element name. If one instance is assigned to both, edits made through either property
        ''' affect both joins, because the setters store references.
        ''' </summary>
        Private appliedToTransactionJoinField As TransactionSearchBasic
        
        ''' <summary>
        ''' A join that narrows schedules by conditions on a linked customer. It is omitted when
        ''' left as Nothing.
        ''' </summary>
        Private customerJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' A join that narrows schedules by conditions on a linked item. It behaves the same way as
        ''' the other joins.
        ''' </summary>
        Private itemJoinField As ItemSearchBasic
        
        Private transactionJoinField As TransactionSearchBasic
        
        ''' <summary>
        ''' Shares the type EmployeeSearchBasic with the userJoin of the template search, so one
        ''' filter object can be built once and assigned to both search types.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As RevRecScheduleSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter hands back the stored reference, not a copy, so changing the returned object
        ''' changes the pending request.
        ''' </summary>
        Public Property appliedToTransactionJoin() As TransactionSearchBasic
            Get
                Return Me.appliedToTransactionJoinField
            End Get
            Set
                Me.appliedToTransactionJoinField = value
            End Set
        End Property
        
        Public Property customerJoin() As CustomerSearchBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        Public Property itemJoin() As ItemSearchBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain field wrapper. Keep it separate from appliedToTransactionJoin when filling in
        ''' conditions, because the two serialize under different element names.
        ''' </summary>
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class RevRecScheduleSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Each field below is one optional filter. Only fields holding a non-Nothing object are
        ''' serialized, so an instance with no fields set is written as an element with no children.
        ''' This class declares a different XML namespace from the search classes above, and its
        ''' child elements are qualified with that namespace.
        ''' </summary>
        Private accountingBookField As SearchMultiSelectField
        
        ''' <summary>
        ''' Uses the enum multi-select filter type, unlike accountingBook, which uses the plain
        ''' multi-select type. The property type fixes which filter object may be assigned.
        ''' </summary>
        Private amorStatusField As SearchEnumMultiSelectField
        
        Private amortizedAmountField As SearchDoubleField
        
        Private amorTypeField As SearchEnumMultiSelectField
        
        Private amountField As SearchDoubleField
        
        Private currencyField As SearchMultiSelectField
        
        Private deferredAmountField As SearchDoubleField
        
        Private destAcctField As SearchMultiSelectField
        
        Private initialAmtField As SearchDoubleField
        
        ''' <summary>
        ''' internalId and internalIdNumber are separate filters with different types, multi-select
        ''' and long. Setting one does not set or clear the other.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Typed as SearchLongField, so it takes a numeric comparison object rather than a list of
        ''' record references.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private isRecognizedField As SearchBooleanField
        
        Private jeDocField As SearchMultiSelectField
        
        Private nameField As SearchStringField
        
        Private pctCompleteField As SearchDoubleField
        
        Private pctRecognitionField As SearchDoubleField
        
        ''' <summary>
        ''' periodOffset and startOffset both use SearchLongField. Each is stored and serialized
        ''' independently of the other.
        ''' </summary>
        Private periodOffsetField As SearchLongField
        
        Private postPeriodField As SearchMultiSelectField
        
        ''' <summary>
        ''' The only date-typed filter in this class.
        ''' </summary>
        Private schedDateField As SearchDateField
        
        ''' <summary>
        ''' scheduleNumber is numeric and scheduleNumberText is a string filter on the same name.
        ''' The two are filled separately, and both can be sent in one request.
        ''' </summary>
        Private scheduleNumberField As SearchLongField
        
        Private scheduleNumberTextField As SearchStringField
        
        Private sourceAcctField As SearchMultiSelectField
        
        Private srcTranPostPeriodField As SearchMultiSelectField
        
        Private srcTranTypeField As SearchMultiSelectField
        
        Private startOffsetField As SearchLongField
        
        Private templateNameField As SearchStringField
        
        ''' <summary>
        ''' The last field in declaration order, and its property is also declared last, which
        ''' matches the ordering used throughout the class.
        ''' </summary>
        Private useForeignAmountsField As SearchBooleanField
        
        ''' <summary>
        ''' Properties appear in case-insensitive alphabetical order. For example, amorType follows
        ''' amortizedAmount because "amorti" sorts before "amorty" once case is ignored.
        ''' XmlSerializer writes child elements in member order, so moving a property changes the
        ''' order of elements in the request.
        ''' </summary>
        Public Property accountingBook() As SearchMultiSelectField
            Get
                Return Me.accountingBookField
            End Get
            Set
                Me.accountingBookField = value
            End Set
        End Property
        
        Public Property amorStatus() As SearchEnumMultiSelectField
            Get
                Return Me.amorStatusField
            End Get
            Set
                Me.amorStatusField = value
            End Set
        End Property
        
        Public Property amortizedAmount() As SearchDoubleField
            Get
                Return Me.amortizedAmountField
            End Get
            Set
                Me.amortizedAmountField = value
            End Set
        End Property
        
        Public Property amorType() As SearchEnumMultiSelectField
            Get
                Return Me.amorTypeField
            End Get
            Set
                Me.amorTypeField = value
            End Set
        End Property
        
        Public Property amount() As SearchDoubleField
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property currency() As SearchMultiSelectField
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property deferredAmount() As SearchDoubleField
            Get
                Return Me.deferredAmountField
            End Get
            Set
                Me.deferredAmountField = value
            End Set
        End Property
        
        Public Property destAcct() As SearchMultiSelectField
            Get
                Return Me.destAcctField
            End Get
            Set
                Me.destAcctField = value
            End Set
        End Property
        
        Public Property initialAmt() As SearchDoubleField
            Get
                Return Me.initialAmtField
            End Get
            Set
                Me.initialAmtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other setter in this class, it stores the reference as given, with no null
        ''' check and no copy.
        ''' </summary>
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property isRecognized() As SearchBooleanField
            Get
                Return Me.isRecognizedField
            End Get
            Set
                Me.isRecognizedField = value
            End Set
        End Property
        
        Public Property jeDoc() As SearchMultiSelectField
            Get
                Return Me.jeDocField
            End Get
            Set
                Me.jeDocField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named name in lowercase, and XmlSerializer uses the property name as the
        ''' element name. Renaming the property would therefore rename the serialized element.
        ''' </summary>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property pctComplete() As SearchDoubleField
            Get
                Return Me.pctCompleteField
            End Get
            Set
                Me.pctCompleteField = value
            End Set
        End Property
        
        Public Property pctRecognition() As SearchDoubleField
            Get
                Return Me.pctRecognitionField
            End Get
            Set
                Me.pctRecognitionField = value
            End Set
        End Property
        
        Public Property periodOffset() As SearchLongField
            Get
                Return Me.periodOffsetField
            End Get
            Set
                Me.periodOffsetField = value
            End Set
        End Property
        
        Public Property postPeriod() As SearchMultiSelectField
            Get
                Return Me.postPeriodField
            End Get
            Set
                Me.postPeriodField = value
            End Set
        End Property
        
        Public Property schedDate() As SearchDateField
            Get
                Return Me.schedDateField
            End Get
            Set
                Me.schedDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The numeric form of the schedule number filter. The text form is a separate property
        ''' that follows it.
        ''' </summary>
        Public Property scheduleNumber() As SearchLongField
            Get
                Return Me.scheduleNumberField
            End Get
            Set
                Me.scheduleNumberField = value
            End Set
        End Property
        
        Public Property scheduleNumberText() As SearchStringField
            Get
                Return Me.scheduleNumberTextField
            End Get
            Set
                Me.scheduleNumberTextField = value
            End Set
        End Property
        
        Public Property sourceAcct() As SearchMultiSelectField
            Get
                Return Me.sourceAcctField
            End Get
            Set
                Me.sourceAcctField = value
            End Set
        End Property
        
        Public Property srcTranPostPeriod() As SearchMultiSelectField
            Get
                Return Me.srcTranPostPeriodField
            End Get
            Set
                Me.srcTranPostPeriodField = value
            End Set
        End Property
        
        Public Property srcTranType() As SearchMultiSelectField
            Get
                Return Me.srcTranTypeField
            End Get
            Set
                Me.srcTranTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An offset filter typed as long. It pairs with periodOffset only by type; the two are not
        ''' linked in code.
        ''' </summary>
        Public Property startOffset() As SearchLongField
            Get
                Return Me.startOffsetField
            End Get
            Set
                Me.startOffsetField = value
            End Set
        End Property
        
        Public Property templateName() As SearchStringField
            Get
                Return Me.templateNameField
            End Get
            Set
                Me.templateNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The final filter in this class, typed as a boolean filter. It is omitted from the
        ''' request when left as Nothing.
        ''' </summary>
        Public Property useForeignAmounts() As SearchBooleanField
            Get
                Return Me.useForeignAmountsField
            End Get
            Set
                Me.useForeignAmountsField = value
            End Set
        End Property
    End Class
End Namespace
