' Plain data classes that describe search requests as XML for a web service, with no logic beyond
' storing values. Each property stores and returns one private backing field, and XmlSerializer
' reads those properties to turn an object graph into XML and back. An Advanced class pairs a
' criteria object with a columns object and two optional string attributes. PhoneCallSearch
' gathers a basic filter set plus join filter sets, so a full request nests Advanced, then Search,
' then the Basic and join objects. No call order is needed: callers fill whichever properties they
' want and hand the root object to the serializer.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Filter set for resource allocations, with one search-field object per filterable property.
    ''' The class carries the common namespace, while its custom field items are declared in the
    ''' core namespace further down, so one serialized instance mixes two XML namespaces.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class ResourceAllocationSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Every backing field starts as Nothing. XmlSerializer writes no element for a Nothing
        ''' reference here, because no member asks for nil output. A filter left unset is therefore
        ''' absent from the XML rather than sent empty.
        ''' </summary>
        Private allocationTypeField As SearchMultiSelectField
        
        ''' <summary>
        ''' allocationUnit and approvalStatus use the enum multi-select type, while allocationType
        ''' uses the plain multi-select type. Code that fills these must build the matching field
        ''' class for each one, because the property types do not convert into each other.
        ''' </summary>
        Private allocationUnitField As SearchEnumMultiSelectField
        
        Private approvalStatusField As SearchEnumMultiSelectField
        
        Private customerField As SearchMultiSelectField
        
        Private endDateField As SearchDateField
        
        ''' <summary>
        ''' externalId and externalIdString hold the same kind of key as a multi-select and as a
        ''' string match. Nothing in this class links them, so setting both produces two separate
        ''' elements.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' internalIdNumber is a long-valued comparison field, separate from the multi-select
        ''' internalId above. Either, both or neither may be set, and no check here enforces a
        ''' choice.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private nextApproverField As SearchMultiSelectField
        
        Private notesField As SearchStringField
        
        ''' <summary>
        ''' numberHours and percentOfTime both take double search fields. Any range or unit rules
        ''' for their values live in SearchDoubleField and the receiving service, not here.
        ''' </summary>
        Private numberHoursField As SearchDoubleField
        
        Private percentOfTimeField As SearchDoubleField
        
        Private projectField As SearchMultiSelectField
        
        Private requestedByField As SearchMultiSelectField
        
        Private resourceField As SearchMultiSelectField
        
        Private startDateField As SearchDateField
        
        ''' <summary>
        ''' Array of custom-field filters. It stays Nothing until a caller assigns an array, and
        ''' assigning an empty array differs from leaving it Nothing, since XmlSerializer writes an
        ''' empty wrapper element only for the empty array.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        ''' <summary>
        ''' Accessors of this shape do no validation or copying. A setter stores the caller's
        ''' reference, and a getter hands back that same reference, so later changes to the object
        ''' show up in what gets serialized.
        ''' </summary>
        Public Property allocationType() As SearchMultiSelectField
            Get
                Return Me.allocationTypeField
            End Get
            Set
                Me.allocationTypeField = Value
            End Set
        End Property
        
        Public Property allocationUnit() As SearchEnumMultiSelectField
            Get
                Return Me.allocationUnitField
            End Get
            Set
                Me.allocationUnitField = Value
            End Set
        End Property
        
        Public Property approvalStatus() As SearchEnumMultiSelectField
            Get
                Return Me.approvalStatusField
            End Get
            Set
                Me.approvalStatusField = Value
            End Set
        End Property
        
        Public Property customer() As SearchMultiSelectField
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = Value
            End Set
        End Property
        
        Public Property endDate() As SearchDateField
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = Value
            End Set
        End Property
        
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = Value
            End Set
        End Property
        
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = Value
            End Set
        End Property
        
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = Value
            End Set
        End Property
        
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = Value
            End Set
        End Property
        
        Public Property nextApprover() As SearchMultiSelectField
            Get
                Return Me.nextApproverField
            End Get
            Set
                Me.nextApproverField = Value
            End Set
        End Property
        
        Public Property notes() As SearchStringField
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = Value
            End Set
        End Property
        
        Public Property numberHours() As SearchDoubleField
            Get
                Return Me.numberHoursField
            End Get
            Set
                Me.numberHoursField = Value
            End Set
        End Property
        
        Public Property percentOfTime() As SearchDoubleField
            Get
                Return Me.percentOfTimeField
            End Get
            Set
                Me.percentOfTimeField = Value
            End Set
        End Property
        
        Public Property project() As SearchMultiSelectField
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = Value
            End Set
        End Property
        
        Public Property requestedBy() As SearchMultiSelectField
            Get
                Return Me.requestedByField
            End Get
            Set
                Me.requestedByField = Value
            End Set
        End Property
        
        Public Property resource() As SearchMultiSelectField
            Get
                Return Me.resourceField
            End Get
            Set
                Me.resourceField = Value
            End Set
        End Property
        
        Public Property startDate() As SearchDateField
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' The array serializes inside a customFieldList wrapper, and each element becomes a
        ''' customField child in the core namespace. For example, two entries give one wrapper with
        ''' two customField children. IsNullable false means a Nothing entry is skipped rather than
        ''' written as an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' The getter returns the stored array itself, so writing to one of its slots edits
                ' this object's filter list in place.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced project-task search that combines a criteria object with a result-columns object
    ''' under the scheduling namespace. Its layout matches the phone-call, task and calendar-event
    ''' classes below, and only the criteria and columns types differ.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Public Class ProjectTaskSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' criteria holds the filters and columns holds the row shape. Each one is serialized as a
        ''' child element only when it is not Nothing.
        ''' </summary>
        Private criteriaField As ProjectTaskSearch
        
        Private columnsField As ProjectTaskSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As ProjectTaskSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = Value
            End Set
        End Property
        
        Public Property columns() As ProjectTaskSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute makes this an attribute on the element for this object rather than a child
        ''' element. For example, setting it to "12" adds savedSearchId="12", and leaving it Nothing
        ''' drops the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' savedSearchScriptId is stored apart from savedSearchId. Nothing in this class prevents
        ''' setting both, and both attributes are then written.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced phone-call search. Its criteria type, PhoneCallSearch, is defined next in this
    ''' file, so the whole request can be built from the types shown here down to the Basic level.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Public Class PhoneCallSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' A PhoneCallSearch assigned here brings along all of its basic and join filter sets when
        ''' this object is serialized.
        ''' </summary>
        Private criteriaField As PhoneCallSearch
        
        Private columnsField As PhoneCallSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As PhoneCallSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = Value
            End Set
        End Property
        
        Public Property columns() As PhoneCallSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the phone-call filters with join filter sets on related records. Each join property
    ''' takes an existing Basic filter type from another record, so a join is expressed just by
    ''' filling the matching property.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Public Class PhoneCallSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the phone call record itself. The join properties below filter related
        ''' records instead.
        ''' </summary>
        Private basicField As PhoneCallSearchBasic
        
        Private caseJoinField As SupportCaseSearchBasic
        
        Private companyCustomerJoinField As CustomerSearchBasic
        
        Private contactJoinField As ContactSearchBasic
        
        Private employeeJoinField As EmployeeSearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        Private opportunityJoinField As OpportunitySearchBasic
        
        Private originatingLeadJoinField As OriginatingLeadSearchBasic
        
        ''' <summary>
        ''' participantJoin uses the generic EntitySearchBasic type rather than one of the specific
        ''' customer, contact or employee types used by the other joins.
        ''' </summary>
        Private participantJoinField As EntitySearchBasic
        
        Private transactionJoinField As TransactionSearchBasic
        
        ''' <summary>
        ''' userJoin and employeeJoin share the EmployeeSearchBasic type. Their different property
        ''' names produce different element names, which is the only thing that tells the two
        ''' filters apart in the XML.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' Open-ended list of custom joins. Unlike customFieldList above, it has no wrapper
        ''' element.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As PhoneCallSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = Value
            End Set
        End Property
        
        Public Property caseJoin() As SupportCaseSearchBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = Value
            End Set
        End Property
        
        Public Property companyCustomerJoin() As CustomerSearchBasic
            Get
                Return Me.companyCustomerJoinField
            End Get
            Set
                Me.companyCustomerJoinField = Value
            End Set
        End Property
        
        Public Property contactJoin() As ContactSearchBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = Value
            End Set
        End Property
        
        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = Value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = Value
            End Set
        End Property
        
        Public Property opportunityJoin() As OpportunitySearchBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = Value
            End Set
        End Property
        
        Public Property originatingLeadJoin() As OriginatingLeadSearchBasic
            Get
                Return Me.originatingLeadJoinField
            End Get
            Set
                Me.originatingLeadJoinField = Value
            End Set
        End Property
        
        Public Property participantJoin() As EntitySearchBasic
            Get
                Return Me.participantJoinField
            End Get
            Set
                Me.participantJoinField = Value
            End Set
        End Property
        
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = Value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = Value
            End Set
        End Property
        
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each item as a repeated customSearchJoin sibling directly
        ''' under the search element. For example, three joins give three customSearchJoin elements
        ''' and no enclosing list element, while Nothing gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced task search with the same four members as the other Advanced classes. It refers to
    ''' TaskSearch and TaskSearchRow for criteria and columns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Public Class TaskSearchAdvanced
        Inherits SearchRecord
        
        Private criteriaField As TaskSearch
        
        Private columnsField As TaskSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As TaskSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = Value
            End Set
        End Property
        
        Public Property columns() As TaskSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the element for this object, and left out entirely while the
        ''' value is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced calendar-event search with the shared criteria, columns and saved-search attribute
    ''' layout. Adding a member here means editing this class alone, because the four Advanced
    ''' classes share no common code beyond SearchRecord.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Public Class CalendarEventSearchAdvanced
        Inherits SearchRecord
        
        Private criteriaField As CalendarEventSearch
        
        Private columnsField As CalendarEventSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As CalendarEventSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = Value
            End Set
        End Property
        
        Public Property columns() As CalendarEventSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Like savedSearchId, this attribute is independent, and a Nothing value removes it from
        ''' the output.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = Value
            End Set
        End Property
    End Class
    
End Namespace
