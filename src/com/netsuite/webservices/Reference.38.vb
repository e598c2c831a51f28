' Defines XML-serializable request shapes for topic, solution, support-case, time-sheet and
' time-entry searches, built only from plain get/set properties. A caller fills field criteria in
' a Basic class and places it in a Search class, either as its basic filter or as one of its
' joins. That Search then goes into an Advanced class together with a result-row definition and
' optional saved-search attributes. XmlSerializer turns the finished object graph into XML using
' the namespace, attribute and array metadata declared here. No member depends on another being
' called first, and a property left unset stays Nothing and is left out of the output.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Top-level wrapper for a topic search: criteria holds the filters, columns holds the row
    ''' definition, and the two strings become attributes on this element. DebuggerStepThrough makes
    ''' the debugger pass over these accessors when stepping. DesignerCategory("code") keeps the
    ''' designer from treating the class as a visual component. Because it inherits SearchRecord, it
    ''' can go anywhere a SearchRecord is expected, as can the TopicSearch it wraps.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")> _
    Public Class TopicSearchAdvanced
        Inherits SearchRecord

        ''' <summary>
        ''' When Nothing, no criteria element is written, so the request carries only the columns
        ''' and saved-search attributes that are set.
        ''' </summary>
        Private criteriaField As TopicSearch

        ''' <summary>
        ''' Independent of criteria: either, both or neither may be set. The only pairing rule is
        ''' the one the declared type TopicSearchRow already enforces.
        ''' </summary>
        Private columnsField As TopicSearchRow

        ''' <summary>
        ''' Kept as an unchecked string; whatever the caller assigns is written out unchanged.
        ''' </summary>
        Private savedSearchIdField As String

        ''' <summary>
        ''' Separate from savedSearchIdField; both may be set at once, and nothing in this class
        ''' chooses between them.
        ''' </summary>
        Private savedSearchScriptIdField As String

        ''' <summary>
        ''' Hands the same TopicSearch reference in and out with no copy or validation. A caller can
        ''' therefore fetch criteria and keep adding filters to that object after assigning it.
        ''' </summary>
        Public Property criteria() As TopicSearch
            Get
                Return Me.criteriaField
            End Get
            Set(value As TopicSearch)
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As TopicSearchRow
            Get
                Return Me.columnsField
            End Get
            Set(value As TopicSearchRow)
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute writes this value as an attribute of the enclosing element instead of a
        ''' child element, and a Nothing value leaves the attribute out. No explicit name is given,
        ''' so the attribute takes the property name, and renaming the property changes the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set(value As String)
                Me.savedSearchIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Also written as an attribute named after the property. For example, setting both
        ''' savedSearchId and savedSearchScriptId yields two attributes on the same element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set(value As String)
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Filter container for topics. The basic property filters topic records directly, while
    ''' solutionJoin and userJoin carry solution and employee criteria. Each slot is independent, so
    ''' a search can use only a join and leave basic empty.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")> _
    Public Class TopicSearch
        Inherits SearchRecord

        ''' <summary>
        ''' TopicSearchBasic declares the common platform namespace in its XmlType, unlike this
        ''' class's support namespace. Its contents are therefore qualified differently from this
        ''' container's own type.
        ''' </summary>
        Private basicField As TopicSearchBasic

        ''' <summary>
        ''' The same SolutionSearchBasic type that SolutionSearch uses for its own basic filter. The
        ''' property name, not the type, decides which element the criteria are written to.
        ''' </summary>
        Private solutionJoinField As SolutionSearchBasic

        ''' <summary>
        ''' EmployeeSearchBasic also appears as userJoin in SolutionSearch and as employeeJoin in
        ''' TimeSheetSearch. Each gets its element name from its own property.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic

        Public Property basic() As TopicSearchBasic
            Get
                Return Me.basicField
            End Get
            Set(value As TopicSearchBasic)
                Me.basicField = value
            End Set
        End Property

        Public Property solutionJoin() As SolutionSearchBasic
            Get
                Return Me.solutionJoinField
            End Get
            Set(value As SolutionSearchBasic)
                Me.solutionJoinField = value
            End Set
        End Property

        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set(value As EmployeeSearchBasic)
                Me.userJoinField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Field-level topic filters: each property holds a criterion object whose type fixes the kind
    ''' of value it compares, such as text, multi-select, long or boolean. Only properties that are
    ''' set are serialized. For example, an instance with just name set produces a basic element
    ''' holding a single name child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")> _
    Public Class TopicSearchBasic
        Inherits SearchRecordBasic

        Private descriptionField As SearchStringField

        ''' <summary>
        ''' Shares its stem with externalIdString below but uses a multi-select criterion type
        ''' rather than a text one. Both are independent properties, can be set together, and are
        ''' not reconciled here.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField

        Private externalIdStringField As SearchStringField

        ''' <summary>
        ''' Pairs with internalIdNumber in the same way: a multi-select criterion here, a long
        ''' criterion there, each serialized on its own if set.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField

        Private internalIdNumberField As SearchLongField

        ''' <summary>
        ''' Typed as a SearchBooleanField rather than a plain Boolean, so the property holds a
        ''' criterion object rather than a bare true/false value.
        ''' </summary>
        Private isInactiveField As SearchBooleanField

        Private nameField As SearchStringField

        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set(value As SearchStringField)
                Me.descriptionField = value
            End Set
        End Property

        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set(value As SearchMultiSelectField)
                Me.externalIdField = value
            End Set
        End Property

        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set(value As SearchStringField)
                Me.externalIdStringField = value
            End Set
        End Property

        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set(value As SearchMultiSelectField)
                Me.internalIdField = value
            End Set
        End Property

        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set(value As SearchLongField)
                Me.internalIdNumberField = value
            End Set
        End Property

        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set(value As SearchBooleanField)
                Me.isInactiveField = value
            End Set
        End Property

        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set(value As SearchStringField)
                Me.nameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Field-level filters for solution records, shaped like TopicSearchBasic but with more fields
    ''' and a custom-field list. It serves as SolutionSearch.basic,
    ''' SolutionSearch.relatedSolutionJoin and TopicSearch.solutionJoin.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")> _
    Public Class SolutionSearchBasic
        Inherits SearchRecordBasic

        Private abstractField As SearchStringField

        Private assignedField As SearchMultiSelectField

        ''' <summary>
        ''' Long-typed criterion, the same type used below for internalIdNumber and number.
        ''' </summary>
        Private caseCountField As SearchLongField

        Private codeField As SearchStringField

        ''' <summary>
        ''' createdDate and lastModifiedDate are separate date criteria, so filtering on both writes
        ''' two independent elements.
        ''' </summary>
        Private createdDateField As SearchDateField

        Private descriptionField As SearchStringField

        Private externalIdField As SearchMultiSelectField

        Private externalIdStringField As SearchStringField

        Private findField As SearchStringField

        Private internalIdField As SearchMultiSelectField

        Private internalIdNumberField As SearchLongField

        Private isInactiveField As SearchBooleanField

        Private isOnlineField As SearchBooleanField

        Private lastModifiedDateField As SearchDateField

        Private numberField As SearchLongField

        ''' <summary>
        ''' Uses SearchEnumMultiSelectField, unlike the SearchMultiSelectField behind assigned and
        ''' topic, so status values go through a different criterion type.
        ''' </summary>
        Private statusField As SearchEnumMultiSelectField

        Private titleField As SearchStringField

        ''' <summary>
        ''' Filters solutions by topic from the solution side; TopicSearch.solutionJoin joins in the
        ''' opposite direction.
        ''' </summary>
        Private topicField As SearchMultiSelectField

        ''' <summary>
        ''' Holds custom-field criteria as an array, not a list. Growing it means building a new
        ''' array and assigning it through customFieldList.
        ''' </summary>
        Private customFieldListField() As SearchCustomField

        ''' <summary>
        ''' The brackets only escape the identifier, so the property, and therefore the serialized
        ''' element, is named abstract.
        ''' </summary>
        Public Property [abstract]() As SearchStringField
            Get
                Return Me.abstractField
            End Get
            Set(value As SearchStringField)
                Me.abstractField = value
            End Set
        End Property

        Public Property assigned() As SearchMultiSelectField
            Get
                Return Me.assignedField
            End Get
            Set(value As SearchMultiSelectField)
                Me.assignedField = value
            End Set
        End Property

        Public Property caseCount() As SearchLongField
            Get
                Return Me.caseCountField
            End Get
            Set(value As SearchLongField)
                Me.caseCountField = value
            End Set
        End Property

        Public Property code() As SearchStringField
            Get
                Return Me.codeField
            End Get
            Set(value As SearchStringField)
                Me.codeField = value
            End Set
        End Property

        Public Property createdDate() As SearchDateField
            Get
                Return Me.createdDateField
            End Get
            Set(value As SearchDateField)
                Me.createdDateField = value
            End Set
        End Property

        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set(value As SearchStringField)
                Me.descriptionField = value
            End Set
        End Property

        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set(value As SearchMultiSelectField)
                Me.externalIdField = value
            End Set
        End Property

        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set(value As SearchStringField)
                Me.externalIdStringField = value
            End Set
        End Property

        Public Property find() As SearchStringField
            Get
                Return Me.findField
            End Get
            Set(value As SearchStringField)
                Me.findField = value
            End Set
        End Property

        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set(value As SearchMultiSelectField)
                Me.internalIdField = value
            End Set
        End Property

        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set(value As SearchLongField)
                Me.internalIdNumberField = value
            End Set
        End Property

        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set(value As SearchBooleanField)
                Me.isInactiveField = value
            End Set
        End Property

        Public Property isOnline() As SearchBooleanField
            Get
                Return Me.isOnlineField
            End Get
            Set(value As SearchBooleanField)
                Me.isOnlineField = value
            End Set
        End Property

        Public Property lastModifiedDate() As SearchDateField
            Get
                Return Me.lastModifiedDateField
            End Get
            Set(value As SearchDateField)
                Me.lastModifiedDateField = value
            End Set
        End Property

        Public Property number() As SearchLongField
            Get
                Return Me.numberField
            End Get
            Set(value As SearchLongField)
                Me.numberField = value
            End Set
        End Property

        Public Property status() As SearchEnumMultiSelectField
            Get
                Return Me.statusField
            End Get
            Set(value As SearchEnumMultiSelectField)
                Me.statusField = value
            End Set
        End Property

        Public Property title() As SearchStringField
            Get
                Return Me.titleField
            End Get
            Set(value As SearchStringField)
                Me.titleField = value
            End Set
        End Property

        Public Property topic() As SearchMultiSelectField
            Get
                Return Me.topicField
            End Get
            Set(value As SearchMultiSelectField)
                Me.topicField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem wraps the array in one customFieldList element and names each entry
        ''' customField in the core namespace. For example, two SearchCustomField items become one
        ''' customFieldList element with two customField children. A Nothing array writes nothing,
        ''' while an empty array writes an empty customFieldList element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)> _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' Returns the stored array itself, so assigning into its elements from outside
                ' changes what this instance will serialize.
                Return Me.customFieldListField
            End Get
            Set(value As SearchCustomField())
                Me.customFieldListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same shape as TopicSearchAdvanced, but criteria and columns are typed for solutions. The
    ''' declared types stop a topic row definition from being paired with solution criteria at
    ''' compile time.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")> _
    Public Class SolutionSearchAdvanced
        Inherits SearchRecord

        ''' <summary>
        ''' Nothing here omits the criteria element; columns and the saved-search attributes are
        ''' still written if set.
        ''' </summary>
        Private criteriaField As SolutionSearch

        Private columnsField As SolutionSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As SolutionSearch
            Get
                Return Me.criteriaField
            End Get
            Set(value As SolutionSearch)
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As SolutionSearchRow
            Get
                Return Me.columnsField
            End Get
            Set(value As SolutionSearchRow)
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute, and left out when Nothing, exactly as in the other Advanced
        ''' classes.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set(value As String)
                Me.savedSearchIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set(value As String)
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Filter container for solutions with the most joins of any Search class in this file: support
    ''' cases, related solutions, topics, employees, notes and custom joins. Every slot is optional
    ''' and serialized only when set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")> _
    Public Class SolutionSearch
        Inherits SearchRecord

        Private basicField As SolutionSearchBasic

        ''' <summary>
        ''' Takes SupportCaseSearchBasic, the filter type for the support-case records that
        ''' SupportCaseSearchAdvanced also targets.
        ''' </summary>
        Private caseJoinField As SupportCaseSearchBasic

        ''' <summary>
        ''' Shares the SolutionSearchBasic type with basic. Which solutions the criteria apply to is
        ''' decided only by which of the two properties holds them, so swapping them compiles
        ''' without complaint.
        ''' </summary>
        Private relatedSolutionJoinField As SolutionSearchBasic

        ''' <summary>
        ''' Filters by topic from the solution side, using the TopicSearchBasic class defined
        ''' earlier in this file.
        ''' </summary>
        Private topicJoinField As TopicSearchBasic

        Private userJoinField As EmployeeSearchBasic

        Private userNotesJoinField As NoteSearchBasic

        ''' <summary>
        ''' Custom joins are an unbounded array; unlike the typed joins above, any number of them
        ''' can be attached.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As SolutionSearchBasic
            Get
                Return Me.basicField
            End Get
            Set(value As SolutionSearchBasic)
                Me.basicField = value
            End Set
        End Property

        Public Property caseJoin() As SupportCaseSearchBasic
            Get
                Return Me.caseJoinField
            End Get
            Set(value As SupportCaseSearchBasic)
                Me.caseJoinField = value
            End Set
        End Property

        Public Property relatedSolutionJoin() As SolutionSearchBasic
            Get
                Return Me.relatedSolutionJoinField
            End Get
            Set(value As SolutionSearchBasic)
                Me.relatedSolutionJoinField = value
            End Set
        End Property

        Public Property topicJoin() As TopicSearchBasic
            Get
                Return Me.topicJoinField
            End Get
            Set(value As TopicSearchBasic)
                Me.topicJoinField = value
            End Set
        End Property

        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set(value As EmployeeSearchBasic)
                Me.userJoinField = value
            End Set
        End Property

        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set(value As NoteSearchBasic)
                Me.userNotesJoinField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array writes each entry as its own customSearchJoin element with no
        ''' wrapper around them. For example, two joins become two sibling customSearchJoin
        ''' elements. A Nothing array and an empty array both write nothing, unlike customFieldList.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set(value As CustomSearchJoin())
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Advanced wrapper for support cases, in the same pattern as the other Advanced classes.
    ''' SupportCaseSearchBasic, the field filter for these records, also appears as
    ''' SolutionSearch.caseJoin.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")> _
    Public Class SupportCaseSearchAdvanced
        Inherits SearchRecord

        ''' <summary>
        ''' Typed as SupportCaseSearch, so only a support-case filter container can be placed here.
        ''' </summary>
        Private criteriaField As SupportCaseSearch

        Private columnsField As SupportCaseSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As SupportCaseSearch
            Get
                Return Me.criteriaField
            End Get
            Set(value As SupportCaseSearch)
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As SupportCaseSearchRow
            Get
                Return Me.columnsField
            End Get
            Set(value As SupportCaseSearchRow)
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute on this element, omitted when Nothing; it is stored and written independently
        ''' of savedSearchScriptId.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set(value As String)
                Me.savedSearchIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set(value As String)
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Advanced wrapper for time sheets. Its XmlType uses the employees transactions namespace, not
    ''' the support namespace of the topic, solution and case wrappers above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")> _
    Public Class TimeSheetSearchAdvanced
        Inherits SearchRecord

        ''' <summary>
        ''' A TimeSheetSearch, whose basic, employeeJoin, timeEntryJoin and customSearchJoin are
        ''' each written only when set.
        ''' </summary>
        Private criteriaField As TimeSheetSearch

        Private columnsField As TimeSheetSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As TimeSheetSearch
            Get
                Return Me.criteriaField
            End Get
            Set(value As TimeSheetSearch)
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As TimeSheetSearchRow
            Get
                Return Me.columnsField
            End Get
            Set(value As TimeSheetSearchRow)
                Me.columnsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set(value As String)
                Me.savedSearchIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set(value As String)
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Filter container for time sheets. It holds the sheet's own criteria, an employee join, a
    ''' time-entry join and any number of custom joins.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")> _
    Public Class TimeSheetSearch
        Inherits SearchRecord

        Private basicField As TimeSheetSearchBasic

        ''' <summary>
        ''' Uses EmployeeSearchBasic, the same type as userJoin on topics and solutions, but
        ''' serialized under the element name employeeJoin.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchBasic

        ''' <summary>
        ''' Uses TimeEntrySearchBasic, defined below, so per-entry fields such as duration or
        ''' approvalStatus can narrow which time sheets match.
        ''' </summary>
        Private timeEntryJoinField As TimeEntrySearchBasic

        ''' <summary>
        ''' Backing array for the repeated customSearchJoin elements; the getter hands out this same
        ''' array.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As TimeSheetSearchBasic
            Get
                Return Me.basicField
            End Get
            Set(value As TimeSheetSearchBasic)
                Me.basicField = value
            End Set
        End Property

        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set(value As EmployeeSearchBasic)
                Me.employeeJoinField = value
            End Set
        End Property

        Public Property timeEntryJoin() As TimeEntrySearchBasic
            Get
                Return Me.timeEntryJoinField
            End Get
            Set(value As TimeEntrySearchBasic)
                Me.timeEntryJoinField = value
            End Set
        End Property

        ''' <summary>
        ''' Same flattening as in SolutionSearch: each array entry becomes a separate
        ''' customSearchJoin element, and an empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set(value As CustomSearchJoin())
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Field-level filters for time entries. It is the largest Basic class in this file and ends
    ''' with a custom-field list. Each property is one optional criterion that is serialized only
    ''' when set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")> _
    Public Class TimeEntrySearchBasic
        Inherits SearchRecordBasic

        ''' <summary>
        ''' A SearchMultiSelectField, whereas type below is a SearchEnumMultiSelectField. The two
        ''' selection properties therefore take different criterion types.
        ''' </summary>
        Private approvalStatusField As SearchMultiSelectField

        Private billableField As SearchBooleanField

        Private billingClassField As SearchMultiSelectField

        ''' <summary>
        ''' billable and billingStatus are both boolean criteria but are separate properties, and
        ''' both can be set in one search.
        ''' </summary>
        Private billingStatusField As SearchBooleanField

        Private classField As SearchMultiSelectField

        Private customerField As SearchMultiSelectField

        ''' <summary>
        ''' dateField backs a property that must be written [date], since Date is a Visual Basic
        ''' keyword.
        ''' </summary>
        Private dateField As SearchDateField

        Private dateCreatedField As SearchDateField

        Private departmentField As SearchMultiSelectField

        ''' <summary>
        ''' The only SearchDoubleField in this file, so duration compares fractional numbers rather
        ''' than the whole numbers of a SearchLongField.
        ''' </summary>
        Private durationField As SearchDoubleField

        Private employeeField As SearchMultiSelectField

        Private exemptField As SearchBooleanField

        ''' <summary>
        ''' Same externalId and externalIdString pairing as in the other Basic classes: two
        ''' independent criteria with different types.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField

        Private externalIdStringField As SearchStringField

        Private internalIdField As SearchMultiSelectField

        Private internalIdNumberField As SearchLongField

        Private isChargedField As SearchBooleanField

        Private itemField As SearchMultiSelectField

        Private lastModifiedField As SearchDateField

        Private locationField As SearchMultiSelectField

        Private memoField As SearchStringField

        Private nextApproverField As SearchMultiSelectField

        Private paidByPayrollField As SearchBooleanField

        Private paidExternallyField As SearchBooleanField

        Private payItemField As SearchMultiSelectField

        Private productiveField As SearchBooleanField

        Private subsidiaryField As SearchMultiSelectField

        ''' <summary>
        ''' Enum multi-select criterion, matching the type used for status in SolutionSearchBasic.
        ''' </summary>
        Private typeField As SearchEnumMultiSelectField

        Private utilizedField As SearchBooleanField

        ''' <summary>
        ''' Array of custom-field criteria, serialized through customFieldList with the same wrapper
        ''' and item naming as in SolutionSearchBasic.
        ''' </summary>
        Private customFieldListField() As SearchCustomField

        Public Property approvalStatus() As SearchMultiSelectField
            Get
                Return Me.approvalStatusField
            End Get
            Set(value As SearchMultiSelectField)
                Me.approvalStatusField = value
            End Set
        End Property

        Public Property billable() As SearchBooleanField
            Get
                Return Me.billableField
            End Get
            Set(value As SearchBooleanField)
                Me.billableField = value
            End Set
        End Property

        Public Property billingClass() As SearchMultiSelectField
            Get
                Return Me.billingClassField
            End Get
            Set(value As SearchMultiSelectField)
                Me.billingClassField = value
            End Set
        End Property

        Public Property billingStatus() As SearchBooleanField
            Get
                Return Me.billingStatusField
            End Get
            Set(value As SearchBooleanField)
                Me.billingStatusField = value
            End Set
        End Property

        ''' <summary>
        ''' Class is a Visual Basic keyword, so the brackets are required; the serialized element is
        ''' still named class.
        ''' </summary>
        Public Property [class]() As SearchMultiSelectField
            Get
                Return Me.classField
            End Get
            Set(value As SearchMultiSelectField)
                Me.classField = value
            End Set
        End Property

        Public Property customer() As SearchMultiSelectField
            Get
                Return Me.customerField
            End Get
            Set(value As SearchMultiSelectField)
                Me.customerField = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets escape the Date keyword; the element name is date.
        ''' </summary>
        Public Property [date]() As SearchDateField
            Get
                Return Me.dateField
            End Get
            Set(value As SearchDateField)
                Me.dateField = value
            End Set
        End Property

        Public Property dateCreated() As SearchDateField
            Get
                Return Me.dateCreatedField
            End Get
            Set(value As SearchDateField)
                Me.dateCreatedField = value
            End Set
        End Property

        Public Property department() As SearchMultiSelectField
            Get
                Return Me.departmentField
            End Get
            Set(value As SearchMultiSelectField)
                Me.departmentField = value
            End Set
        End Property

        Public Property duration() As SearchDoubleField
            Get
                Return Me.durationField
            End Get
            Set(value As SearchDoubleField)
                Me.durationField = value
            End Set
        End Property

        Public Property employee() As SearchMultiSelectField
            Get
                Return Me.employeeField
            End Get
            Set(value As SearchMultiSelectField)
                Me.employeeField = value
            End Set
        End Property

        Public Property exempt() As SearchBooleanField
            Get
                Return Me.exemptField
            End Get
            Set(value As SearchBooleanField)
                Me.exemptField = value
            End Set
        End Property

        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set(value As SearchMultiSelectField)
                Me.externalIdField = value
            End Set
        End Property

        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set(value As SearchStringField)
                Me.externalIdStringField = value
            End Set
        End Property

        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set(value As SearchMultiSelectField)
                Me.internalIdField = value
            End Set
        End Property

        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set(value As SearchLongField)
                Me.internalIdNumberField = value
            End Set
        End Property

        Public Property isCharged() As SearchBooleanField
            Get
                Return Me.isChargedField
            End Get
            Set(value As SearchBooleanField)
                Me.isChargedField = value
            End Set
        End Property

        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set(value As SearchMultiSelectField)
                Me.itemField = value
            End Set
        End Property

        Public Property lastModified() As SearchDateField
            Get
                Return Me.lastModifiedField
            End Get
            Set(value As SearchDateField)
                Me.lastModifiedField = value
            End Set
        End Property

        Public Property location() As SearchMultiSelectField
            Get
                Return Me.locationField
            End Get
            Set(value As SearchMultiSelectField)
                Me.locationField = value
            End Set
        End Property

        Public Property memo() As SearchStringField
            Get
                Return Me.memoField
            End Get
            Set(value As SearchStringField)
                Me.memoField = value
            End Set
        End Property

        Public Property nextApprover() As SearchMultiSelectField
            Get
                Return Me.nextApproverField
            End Get
            Set(value As SearchMultiSelectField)
                Me.nextApproverField = value
            End Set
        End Property

        Public Property paidByPayroll() As SearchBooleanField
            Get
                Return Me.paidByPayrollField
            End Get
            Set(value As SearchBooleanField)
                Me.paidByPayrollField = value
            End Set
        End Property

        Public Property paidExternally() As SearchBooleanField
            Get
                Return Me.paidExternallyField
            End Get
            Set(value As SearchBooleanField)
                Me.paidExternallyField = value
            End Set
        End Property

        Public Property payItem() As SearchMultiSelectField
            Get
                Return Me.payItemField
            End Get
            Set(value As SearchMultiSelectField)
                Me.payItemField = value
            End Set
        End Property

        Public Property productive() As SearchBooleanField
            Get
                Return Me.productiveField
            End Get
            Set(value As SearchBooleanField)
                Me.productiveField = value
            End Set
        End Property

        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set(value As SearchMultiSelectField)
                Me.subsidiaryField = value
            End Set
        End Property

        Public Property type() As SearchEnumMultiSelectField
            Get
                Return Me.typeField
            End Get
            Set(value As SearchEnumMultiSelectField)
                Me.typeField = value
            End Set
        End Property

        Public Property utilized() As SearchBooleanField
            Get
                Return Me.utilizedField
            End Get
            Set(value As SearchBooleanField)
                Me.utilizedField = value
            End Set
        End Property

        ''' <summary>
        ''' Each SearchCustomField becomes a customField element in the core namespace inside one
        ''' customFieldList wrapper. IsNullable:=False means Nothing entries in the array are
        ''' skipped rather than written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=False)> _
        Public Property customFieldList() As SearchCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set(value As SearchCustomField())
                Me.customFieldListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Advanced wrapper for time entries, in the employees transactions namespace like
    ''' TimeSheetSearchAdvanced. Its shape matches the other Advanced classes: criteria, columns and
    ''' two saved-search attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")> _
    Public Class TimeEntrySearchAdvanced
        Inherits SearchRecord

        ''' <summary>
        ''' Typed as TimeEntrySearch, so a TimeSheetSearch cannot be put here by mistake even though
        ''' both live in the same namespace.
        ''' </summary>
        Private criteriaField As TimeEntrySearch

        Private columnsField As TimeEntrySearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As TimeEntrySearch
            Get
                Return Me.criteriaField
            End Get
            Set(value As TimeEntrySearch)
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As TimeEntrySearchRow
            Get
                Return Me.columnsField
            End Get
            Set(value As TimeEntrySearchRow)
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute on this element and omitted when Nothing, as in every Advanced
        ''' class here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set(value As String)
                Me.savedSearchIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Like savedSearchId, it is an unchecked string attribute; setting both sends both
        ''' attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set(value As String)
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class

End Namespace
