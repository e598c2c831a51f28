' Holds XML-serializable request classes for search calls on several list record kinds: jobs, job
' statuses, customer statuses, entity groups, vendors, partners and customers. Each
' *SearchAdvanced class pairs a criteria object with a columns row and two optional saved-search
' identifiers written as XML attributes. Each *Search criteria class holds one basic filter set on
' the record itself, plus optional join filter sets typed by other records' *SearchBasic classes.
' A *SearchBasic class holds one typed filter field per searchable property. The classes keep no
' state beyond their backing fields and need no call order; XmlSerializer turns whatever
' properties are set into the request body.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Top-level request shape for an advanced job-status search, combining criteria, result
    ''' columns and optional saved-search references. DebuggerStepThrough makes the debugger step
    ''' over these plain accessors, and DesignerCategory("code") keeps Visual Studio from opening
    ''' the class in a component designer. The XmlType namespace sets the XML namespace this type is
    ''' written under, so changing it changes the wire format.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Public Class JobStatusSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter tree for the search. With no ElementName given, the property name becomes the
        ''' child element name, so renaming the property also renames the element sent over the
        ''' wire.
        ''' </summary>
        Private criteriaField As JobStatusSearch
        
        ''' <summary>
        ''' Selects which result columns come back. The compiler enforces the pairing of criteria
        ''' and columns types per class, and nothing here checks the contents of either.
        ''' </summary>
        Private columnsField As JobStatusSearchRow
        
        ''' <summary>
        ''' Marked XmlAttribute, so it is written as an attribute on the enclosing element rather
        ''' than as a child element. XmlSerializer omits the attribute when the value is Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Independent of savedSearchId. The class sets neither one from the other and does not
        ''' stop both from being set, so the caller decides which reference, if any, is sent.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As JobStatusSearch
            Get
                ' Returns the stored reference with no lazy creation. Code such as
                ' advanced.criteria.basic throws NullReferenceException until a criteria object
                ' has been assigned.
                Return Me.criteriaField
            End Get
            Set
                ' Accepts Nothing, which clears the criteria; XmlSerializer then leaves the
                ' element out instead of writing an empty one.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As JobStatusSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class JobStatusSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters applied to the job-status records themselves. JobStatusSearch derives from
        ''' SearchRecord like JobStatusSearchAdvanced does, so either can be passed where a
        ''' SearchRecord is expected.
        ''' </summary>
        Private basicField As JobStatusSearchBasic
        
        ''' <summary>
        ''' Join filters typed by EmployeeSearchBasic. Conditions set here go out under the userJoin
        ''' element rather than under basic, so filters placed on the wrong property still compile
        ''' but are serialized under a different element.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As JobStatusSearchBasic
            Get
                ' Plain pass-through getter: the criteria object stores only what the caller
                ' assigns and derives nothing from its two fields.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class JobStatusSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' This basic filter class is declared under the common platform namespace, unlike the
        ''' relationships namespace of its parent criteria class. Moving it between namespaces
        ''' changes the qualified element names XmlSerializer writes.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' The external identifier can be filtered two ways: as a multi-select value here, or as a
        ''' string match through externalIdString. The class does not reconcile the two when both
        ''' are set.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' As with externalId, internal ids can be filtered either as a multi-select here or
        ''' numerically through internalIdNumber. Both are serialized independently if both are
        ''' assigned.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Typed as a long filter, so numeric comparisons on the internal id go through this field
        ''' rather than the multi-select one.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter on the inactive flag. Left Nothing, the element is omitted and this class
        ''' adds no condition on the flag.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' XmlSerializer writes these filter elements in the order the properties are declared, so
        ''' reordering the properties changes the emitted element order.
        ''' </summary>
        Private nameField As SearchStringField
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerStatusSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Same four-member shape as JobStatusSearchAdvanced, typed for customer statuses. The
        ''' attribute order on the class differs, but attribute order does not affect serialization.
        ''' </summary>
        Private criteriaField As CustomerStatusSearch
        
        ''' <summary>
        ''' Row type for customer-status result columns; the compiler enforces that it matches the
        ''' CustomerStatusSearch criteria type.
        ''' </summary>
        Private columnsField As CustomerStatusSearchRow
        
        ''' <summary>
        ''' Written as an XML attribute and omitted when Nothing, exactly like the matching member
        ''' on the other *SearchAdvanced classes.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CustomerStatusSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CustomerStatusSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerStatusSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the customer-status records themselves. The join list matches
        ''' JobStatusSearch: one basic set plus a single employee join.
        ''' </summary>
        Private basicField As CustomerStatusSearchBasic
        
        ''' <summary>
        ''' Reuses EmployeeSearchBasic as in JobStatusSearch; only the enclosing element
        ''' distinguishes whose employee join it is.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As CustomerStatusSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CustomerStatusSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Same filters as JobStatusSearchBasic plus includeInLeadReports and probability, also
        ''' under the common namespace. Properties are listed alphabetically, and that order is the
        ''' element order XmlSerializer emits.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Boolean filter that exists only on the customer-status basic set, not on the job-status
        ''' one.
        ''' </summary>
        Private includeInLeadReportsField As SearchBooleanField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Typed as a double filter, so probability conditions carry a floating-point value rather
        ''' than a string or long.
        ''' </summary>
        Private probabilityField As SearchDoubleField
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property includeInLeadReports() As SearchBooleanField
            Get
                Return Me.includeInLeadReportsField
            End Get
            Set
                Me.includeInLeadReportsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property probability() As SearchDoubleField
            Get
                ' Getter returns the stored filter as is; an unset probability reads back as
                ' Nothing rather than as a default filter.
                Return Me.probabilityField
            End Get
            Set
                Me.probabilityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class JobSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced search wrapper for jobs. Same criteria, columns and two-attribute layout as the
        ''' status searches, typed for JobSearch and JobSearchRow.
        ''' </summary>
        Private criteriaField As JobSearch
        
        ''' <summary>
        ''' Column selection for job results; any JobSearchRow instance is accepted, and nothing
        ''' here checks its contents.
        ''' </summary>
        Private columnsField As JobSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As JobSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As JobSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class JobSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Job criteria have the widest set of joins among the criteria classes shown: billing
        ''' schedules, primary contact, customer, project tasks, resource allocations, tasks and
        ''' time entries, plus custom joins. Each join is serialized only when assigned.
        ''' </summary>
        Private basicField As JobSearchBasic
        
        Private billingScheduleJoinField As BillingScheduleSearchBasic
        
        ''' <summary>
        ''' Typed by ContactSearchBasic and named for the primary contact. Filters placed here go
        ''' out under contactPrimaryJoin.
        ''' </summary>
        Private contactPrimaryJoinField As ContactSearchBasic
        
        Private customerJoinField As CustomerSearchBasic
        
        Private projectTaskJoinField As ProjectTaskSearchBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchBasic
        
        Private taskJoinField As TaskSearchBasic
        
        Private timeJoinField As TimeBillSearchBasic
        
        ''' <summary>
        ''' Array of custom-record joins, the one multi-valued member of this class.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As JobSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billingScheduleJoin() As BillingScheduleSearchBasic
            Get
                Return Me.billingScheduleJoinField
            End Get
            Set
                Me.billingScheduleJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactPrimaryJoin() As ContactSearchBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                Me.contactPrimaryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerJoin() As CustomerSearchBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property projectTaskJoin() As ProjectTaskSearchBasic
            Get
                Return Me.projectTaskJoinField
            End Get
            Set
                Me.projectTaskJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property resourceAllocationJoin() As ResourceAllocationSearchBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taskJoin() As TaskSearchBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeJoin() As TimeBillSearchBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                Me.timeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the array itself, so changing one of its elements changes what this
                ' criteria object will serialize.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replaces the whole array. Appending a join means building a new array with one
                ' more entry and assigning it here.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Public Class EntityGroupSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced search wrapper for entity groups, with the same criteria, columns and
        ''' saved-search attribute layout as the other wrappers.
        ''' </summary>
        Private criteriaField As EntityGroupSearch
        
        ''' <summary>
        ''' Column selection row for entity-group results, paired with EntityGroupSearch criteria.
        ''' </summary>
        Private columnsField As EntityGroupSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As EntityGroupSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As EntityGroupSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EntityGroupSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Group criteria combine filters on the group itself, on its members through an entity
        ''' join, on an employee join, and on custom joins.
        ''' </summary>
        Private basicField As EntityGroupSearchBasic
        
        ''' <summary>
        ''' Typed as EntitySearchBasic, a general entity filter set, so member conditions are not
        ''' tied to one entity type in this class.
        ''' </summary>
        Private groupMemberJoinField As EntitySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Serialized as repeated customSearchJoin elements, like the same member on JobSearch.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As EntityGroupSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property groupMemberJoin() As EntitySearchBasic
            Get
                Return Me.groupMemberJoinField
            End Get
            Set
                Me.groupMemberJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class VendorSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced search wrapper for vendors. Only the wrapper is declared here; it follows the
        ''' same four-member layout as the other wrappers.
        ''' </summary>
        Private criteriaField As VendorSearch
        
        Private columnsField As VendorSearchRow
        
        ''' <summary>
        ''' XML attribute, omitted when Nothing. The wrapper does not check it against
        ''' savedSearchScriptId.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As VendorSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As VendorSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class PartnerSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced search wrapper for partners, with the same four-member layout; its criteria
        ''' class comes next.
        ''' </summary>
        Private criteriaField As PartnerSearch
        
        Private columnsField As PartnerSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As PartnerSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As PartnerSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Public Class PartnerSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Partner criteria allow many joins. Several share a type, so the property chosen, not the
        ''' filter type, decides which join element the conditions are sent under.
        ''' </summary>
        Private basicField As PartnerSearchBasic
        
        Private campaignResponseJoinField As CampaignSearchBasic
        
        ''' <summary>
        ''' contactJoin and contactPrimaryJoin are both ContactSearchBasic. Assigning the same
        ''' instance to both serializes its filters twice, once under each element.
        ''' </summary>
        Private contactJoinField As ContactSearchBasic
        
        Private contactPrimaryJoinField As ContactSearchBasic
        
        Private customerJoinField As CustomerSearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' messagesJoin, messagesFromJoin and messagesToJoin all take MessageSearchBasic. Only the
        ''' property name distinguishes the three in the emitted XML.
        ''' </summary>
        Private messagesJoinField As MessageSearchBasic
        
        Private messagesFromJoinField As MessageSearchBasic
        
        Private messagesToJoinField As MessageSearchBasic
        
        Private opportunityJoinField As OpportunitySearchBasic
        
        ''' <summary>
        ''' Join over transactions. Like every join here, an unassigned one adds no element and no
        ''' condition.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' Custom-record joins for partners, written as flat repeated customSearchJoin elements
        ''' when the array is non-empty.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As PartnerSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property campaignResponseJoin() As CampaignSearchBasic
            Get
                Return Me.campaignResponseJoinField
            End Get
            Set
                Me.campaignResponseJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactJoin() As ContactSearchBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactPrimaryJoin() As ContactSearchBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                Me.contactPrimaryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerJoin() As CustomerSearchBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesJoin() As MessageSearchBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesFromJoin() As MessageSearchBasic
            Get
                ' Same pass-through behaviour as the other join getters; the sender-side message
                ' join is independent of messagesJoin and messagesToJoin.
                Return Me.messagesFromJoinField
            End Get
            Set
                Me.messagesFromJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesToJoin() As MessageSearchBasic
            Get
                Return Me.messagesToJoinField
            End Get
            Set
                Me.messagesToJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property opportunityJoin() As OpportunitySearchBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced search wrapper for customers, the last class in the namespace, with the same
        ''' four members as the others.
        ''' </summary>
        Private criteriaField As CustomerSearch
        
        ''' <summary>
        ''' Column selection row for customer results, paired with CustomerSearch criteria.
        ''' </summary>
        Private columnsField As CustomerSearchRow
        
        ''' <summary>
        ''' Serialized as an attribute on the wrapper element and left out when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Serialized as an attribute and left out when Nothing. Setting it does not clear
        ''' savedSearchId, and vice versa.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CustomerSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Stores whatever is assigned, including Nothing, with no validation of the
                ' criteria object.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CustomerSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                ' Returns the stored string unchanged; the wrapper neither trims nor checks it
                ' before serialization.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
End Namespace
