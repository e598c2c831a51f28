' Request-side data classes that the .NET XmlSerializer turns into search elements for a SOAP web
' service. They cover site categories, coupon codes, promotion codes, campaigns, budgets and
' custom lists, plus the advanced wrapper for custom records. They nest three deep: each
' *SearchAdvanced wrapper holds a criteria object, a columns row and two string attributes. The
' criteria object (*Search) holds one basic filter set and, for most records, join filter sets
' typed after related records, while each *SearchBasic holds one typed search field per filterable
' property. No class computes or validates anything, so a caller allocates only the levels it
' needs, and any property left Nothing is omitted from the XML.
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
    ''' Outermost level for site category searches, pairing a SiteCategorySearch as criteria with a
    ''' SiteCategorySearchRow as columns. It inherits SearchRecord, so it can be passed anywhere a
    ''' SearchRecord is accepted, just like the plain SiteCategorySearch. DesignerCategory("code")
    ''' keeps the IDE from opening it in a designer, and DebuggerStepThrough makes the debugger skip
    ''' its accessors. The XmlType namespace here is the website one, unlike the common namespace
    ''' used by the *SearchBasic classes.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:website_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SiteCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter tree for this search. While it is Nothing, the serializer writes no criteria
        ''' child element.
        ''' </summary>
        Private criteriaField As SiteCategorySearch
        
        ''' <summary>
        ''' Column selection, a separate type from the criteria, so either object can be set without
        ''' the other.
        ''' </summary>
        Private columnsField As SiteCategorySearchRow
        
        ''' <summary>
        ''' Plain string written as an XML attribute rather than a child element.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Kept apart from savedSearchIdField, so neither value changes when the other is set.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As SiteCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Stores the reference exactly as passed, with no null check and no copy. Later
                ' changes made through the caller's own reference still show up in what gets
                ' serialized.
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As SiteCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute moves this value onto the wrapper's start tag. With the value Nothing, no
        ''' attribute is written at all.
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
        
        ''' <summary>
        ''' Independent of savedSearchId. If both are set, both attributes are written, and nothing
        ''' here checks that they agree or chooses between them.
        ''' </summary>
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
    
    ''' <summary>
    ''' Criteria level for site categories. Besides the basic filters, it has two joins whose filter
    ''' types are borrowed from the customer and employee searches, so conditions on related records
    ''' reuse those records' own field sets.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:website_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SiteCategorySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the site category's own fields. This is the only member here whose type is
        ''' specific to site categories.
        ''' </summary>
        Private basicField As SiteCategorySearchBasic
        
        ''' <summary>
        ''' Join filters typed as CustomerSearchBasic. Any object built for a customer search's
        ''' basic level can be assigned here.
        ''' </summary>
        Private shopperJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' Join filters typed as EmployeeSearchBasic. They are serialized under the userJoin
        ''' element name, not under an employee name.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As SiteCategorySearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property shopperJoin() As CustomerSearchBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                Me.shopperJoinField = value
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
    
    ''' <summary>
    ''' Same wrapper shape as SiteCategorySearchAdvanced, but in the marketing namespace. Here
    ''' savedSearchScriptId is declared before savedSearchId; this changes nothing in the output,
    ''' because XML gives no meaning to attribute order.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:marketing_2016_1.lists.webservices.netsuite.com")>  _
    Public Class CouponCodeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for coupon code searches. Leaving it Nothing while setting a saved search
        ''' attribute yields a wrapper that carries only that attribute.
        ''' </summary>
        Private criteriaField As CouponCodeSearch
        
        Private columnsField As CouponCodeSearchRow
        
        Private savedSearchScriptIdField As String
        
        Private savedSearchIdField As String
        
        Public Property criteria() As CouponCodeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As CouponCodeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Coupon code criteria are narrower than the site category criteria. They hold basic filters
    ''' and a user join only, with no customer join and no repeatable custom join list.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:marketing_2016_1.lists.webservices.netsuite.com")>  _
    Public Class CouponCodeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Field-level coupon code filters, declared as CouponCodeSearchBasic.
        ''' </summary>
        Private basicField As CouponCodeSearchBasic
        
        ''' <summary>
        ''' Reuses EmployeeSearchBasic, the same type as the user joins of the other criteria
        ''' classes in this file.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As CouponCodeSearchBasic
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
    
    ''' <summary>
    ''' Field-level coupon code filters. Its XmlType sits in the common platform namespace, not the
    ''' marketing one, so its child elements are qualified differently from the CouponCodeSearch
    ''' element that contains them. Each property holds one typed search field object, and any that
    ''' stays Nothing adds nothing to the request.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class CouponCodeSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' String-typed filter, unlike the typed lists used for promotion and recipient.
        ''' </summary>
        Private codeField As SearchStringField
        
        ''' <summary>
        ''' The only date-typed filter in this class.
        ''' </summary>
        Private dateSentField As SearchDateField
        
        ''' <summary>
        ''' Long-typed and separate from internalIdNumber, even though both use SearchLongField.
        ''' Setting one leaves the other Nothing.
        ''' </summary>
        Private idField As SearchLongField
        
        ''' <summary>
        ''' Multi-select form of the internal id. It sits alongside the long-typed internalIdNumber,
        ''' and neither property fills in the other.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Multi-select filter, so several values can be supplied in one field object.
        ''' </summary>
        Private promotionField As SearchMultiSelectField
        
        Private recipientField As SearchMultiSelectField
        
        ''' <summary>
        ''' Numeric filter, typed separately from the boolean used flag below. A request can set
        ''' either one, both, or neither.
        ''' </summary>
        Private useCountField As SearchLongField
        
        ''' <summary>
        ''' Boolean-typed filter. Like every other field in this class, it is optional.
        ''' </summary>
        Private usedField As SearchBooleanField
        
        Public Property code() As SearchStringField
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        Public Property dateSent() As SearchDateField
            Get
                Return Me.dateSentField
            End Get
            Set
                Me.dateSentField = value
            End Set
        End Property
        
        Public Property id() As SearchLongField
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
        
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property promotion() As SearchMultiSelectField
            Get
                Return Me.promotionField
            End Get
            Set
                Me.promotionField = value
            End Set
        End Property
        
        Public Property recipient() As SearchMultiSelectField
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        Public Property useCount() As SearchLongField
            Get
                Return Me.useCountField
            End Get
            Set
                Me.useCountField = value
            End Set
        End Property
        
        Public Property used() As SearchBooleanField
            Get
                Return Me.usedField
            End Get
            Set
                Me.usedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for promotion code searches, with the same four members as the other Advanced
    ''' classes. The criteria type here adds a repeatable custom join list.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:marketing_2016_1.lists.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Promotion code criteria. The same PromotionCodeSearchBasic type also appears as
        ''' CampaignSearch's promotionCodeJoin.
        ''' </summary>
        Private criteriaField As PromotionCodeSearch
        
        ''' <summary>
        ''' Column row for promotion code results, set independently of criteria.
        ''' </summary>
        Private columnsField As PromotionCodeSearchRow
        
        ''' <summary>
        ''' Serialized as an attribute, as in the other wrappers.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        Private savedSearchIdField As String
        
        Public Property criteria() As PromotionCodeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As PromotionCodeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Promotion code criteria. Besides basic filters and a user join, it holds an array of
    ''' CustomSearchJoin entries, which the serializer writes as repeated elements.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:marketing_2016_1.lists.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic promotion code filters. This is the same type that CampaignSearch accepts as
        ''' promotionCodeJoin, so one filter object fits in either place.
        ''' </summary>
        Private basicField As PromotionCodeSearchBasic
        
        ''' <summary>
        ''' User join, typed as EmployeeSearchBasic.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Backing array for custom joins. A Nothing array and a zero-length array both serialize
        ''' to no customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As PromotionCodeSearchBasic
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
        
        ''' <summary>
        ''' XmlElement on an array drops the wrapper element: each entry becomes its own
        ''' customSearchJoin sibling directly inside this criteria element. For example, a two-entry
        ''' array writes two consecutive customSearchJoin elements, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' The array is stored by reference. Replacing an entry through the caller's array
                ' afterwards changes what this object serializes.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for campaign searches. It pairs CampaignSearch criteria with a CampaignSearchRow and
    ''' carries the two saved search attributes.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:marketing_2016_1.lists.webservices.netsuite.com")>  _
    Public Class CampaignSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Campaign criteria, the widest criteria object in this file.
        ''' </summary>
        Private criteriaField As CampaignSearch
        
        ''' <summary>
        ''' Column row for campaign results.
        ''' </summary>
        Private columnsField As CampaignSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As CampaignSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As CampaignSearchRow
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
    
    ''' <summary>
    ''' Campaign criteria with basic filters, eight typed joins to related records and a repeatable
    ''' custom join list. Each join is its own optional object. Setting, say, transactionJoin and
    ''' userJoin while leaving the rest Nothing writes exactly those two join elements next to
    ''' basic.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:marketing_2016_1.lists.webservices.netsuite.com")>  _
    Public Class CampaignSearch
        Inherits SearchRecord
        
        Private basicField As CampaignSearchBasic
        
        ''' <summary>
        ''' Typed as the general EntitySearchBasic, not a customer-specific type, so it accepts
        ''' entity-level filters.
        ''' </summary>
        Private campaignRecipientJoinField As EntitySearchBasic
        
        ''' <summary>
        ''' File join filters, typed as FileSearchBasic.
        ''' </summary>
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' Message join filters, typed as MessageSearchBasic.
        ''' </summary>
        Private messagesJoinField As MessageSearchBasic
        
        ''' <summary>
        ''' Join filters typed as OriginatingLeadSearchBasic.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchBasic
        
        ''' <summary>
        ''' Same type as PromotionCodeSearch.basic. If one instance is assigned to both places, a
        ''' change to it affects both requests.
        ''' </summary>
        Private promotionCodeJoinField As PromotionCodeSearchBasic
        
        ''' <summary>
        ''' Transaction join filters, typed as TransactionSearchBasic.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Note join filters, typed as NoteSearchBasic and serialized under the userNotesJoin name.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' Array of custom joins. It follows the same serialization rules as the one in
        ''' PromotionCodeSearch.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As CampaignSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property campaignRecipientJoin() As EntitySearchBasic
            Get
                Return Me.campaignRecipientJoinField
            End Get
            Set
                Me.campaignRecipientJoinField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property messagesJoin() As MessageSearchBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        Public Property originatingLeadJoin() As OriginatingLeadSearchBasic
            Get
                Return Me.originatingLeadJoinField
            End Get
            Set
                Me.originatingLeadJoinField = value
            End Set
        End Property
        
        Public Property promotionCodeJoin() As PromotionCodeSearchBasic
            Get
                Return Me.promotionCodeJoinField
            End Get
            Set
                Me.promotionCodeJoinField = value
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
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as repeated customSearchJoin elements with no enclosing list element. An empty
        ''' or Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for budget searches, in the financial transactions namespace. Its shape matches the
    ''' marketing and website wrappers.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:financial_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class BudgetSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Budget criteria. That type has no join members, so all of its filtering happens in
        ''' BudgetSearchBasic.
        ''' </summary>
        Private criteriaField As BudgetSearch
        
        ''' <summary>
        ''' Column row for budget results.
        ''' </summary>
        Private columnsField As BudgetSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As BudgetSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As BudgetSearchRow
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
    
    ''' <summary>
    ''' Budget criteria with a single member, the basic filter set. There are no user joins and no
    ''' custom join list.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:financial_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class BudgetSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Sole content of the criteria. If it is left Nothing, the criteria element is written
        ''' empty.
        ''' </summary>
        Private basicField As BudgetSearchBasic
        
        Public Property basic() As BudgetSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Field-level budget filters. Most of them are multi-select fields, with amount, global and
    ''' internalIdNumber as the exceptions.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class BudgetSearchBasic
        Inherits SearchRecordBasic
        
        Private accountField As SearchMultiSelectField
        
        ''' <summary>
        ''' Double-typed filter, the only numeric-with-fraction field in this class.
        ''' </summary>
        Private amountField As SearchDoubleField
        
        Private categoryField As SearchMultiSelectField
        
        Private classField As SearchMultiSelectField
        
        Private currencyField As SearchMultiSelectField
        
        Private customerField As SearchMultiSelectField
        
        Private departmentField As SearchMultiSelectField
        
        ''' <summary>
        ''' Boolean filter, exposed through the escaped [global] property.
        ''' </summary>
        Private globalField As SearchBooleanField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private itemField As SearchMultiSelectField
        
        Private locationField As SearchMultiSelectField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Two separate multi-select fields share the same type. Setting yearField leaves
        ''' year2Field untouched, and each one produces its own element.
        ''' </summary>
        Private yearField As SearchMultiSelectField
        
        ''' <summary>
        ''' Independent of yearField. The class does nothing to relate the two values.
        ''' </summary>
        Private year2Field As SearchMultiSelectField
        
        Public Property account() As SearchMultiSelectField
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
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
        
        Public Property category() As SearchMultiSelectField
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Square brackets escape the VB keyword Class. The member name, and so the XML element
        ''' name, is still class.
        ''' </summary>
        Public Property [class]() As SearchMultiSelectField
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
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
        
        Public Property customer() As SearchMultiSelectField
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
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
        
        ''' <summary>
        ''' Brackets escape the keyword Global, so the element is still named global.
        ''' </summary>
        Public Property [global]() As SearchBooleanField
            Get
                Return Me.globalField
            End Get
            Set
                Me.globalField = value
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
        
        Public Property location() As SearchMultiSelectField
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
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
        
        ''' <summary>
        ''' Writes a year element, separate from the year2 element below.
        ''' </summary>
        Public Property year() As SearchMultiSelectField
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Distinct element from year, even though both properties share SearchMultiSelectField.
        ''' </summary>
        Public Property year2() As SearchMultiSelectField
            Get
                Return Me.year2Field
            End Get
            Set
                Me.year2Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for custom list searches, in the customization setup namespace. It uses the same
    ''' four-member layout as the other wrappers.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomListSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Custom list criteria: basic filters plus a user join.
        ''' </summary>
        Private criteriaField As CustomListSearch
        
        ''' <summary>
        ''' Column row for custom list results.
        ''' </summary>
        Private columnsField As CustomListSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As CustomListSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As CustomListSearchRow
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
    
    ''' <summary>
    ''' Custom list criteria. It carries the basic filters and a user join, with no custom join
    ''' list.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomListSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic custom list filters, which sit in the common namespace.
        ''' </summary>
        Private basicField As CustomListSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As CustomListSearchBasic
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
    
    ''' <summary>
    ''' Field-level custom list filters. Strings, booleans, multi-selects and a long field each come
    ''' from their own SearchField type.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class CustomListSearchBasic
        Inherits SearchRecordBasic
        
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' Multi-select internal id. It is kept apart from the long-typed internalIdNumber, and
        ''' neither property fills in the other.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter, paired with isOrdered below as a second independent flag.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private isOrderedField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Multi-select filter, typed like internalId.
        ''' </summary>
        Private ownerField As SearchMultiSelectField
        
        ''' <summary>
        ''' A SearchStringField filter element. It is unrelated to the plain string
        ''' savedSearchScriptId attribute on the Advanced wrappers.
        ''' </summary>
        Private scriptIdField As SearchStringField
        
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
        
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        Public Property isOrdered() As SearchBooleanField
            Get
                Return Me.isOrderedField
            End Get
            Set
                Me.isOrderedField = value
            End Set
        End Property
        
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property owner() As SearchMultiSelectField
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        Public Property scriptId() As SearchStringField
            Get
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for custom record searches. Its criteria and column types are CustomRecordSearch and
    ''' CustomRecordSearchRow, and it carries the same two attributes as the other wrappers.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Custom record criteria. Nothing means the criteria element is omitted.
        ''' </summary>
        Private criteriaField As CustomRecordSearch
        
        ''' <summary>
        ''' Column row for custom record results.
        ''' </summary>
        Private columnsField As CustomRecordSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As CustomRecordSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As CustomRecordSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the wrapper start tag, written only when the value is not Nothing.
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
        
        ''' <summary>
        ''' Second attribute, independent of savedSearchId.
        ''' </summary>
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
    
End Namespace
