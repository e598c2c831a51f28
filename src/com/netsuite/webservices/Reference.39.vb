' Declares XML-serializable search request classes. Each *Search class bundles one basic criteria
' object with optional join criteria typed as the basic classes of related record kinds. Each
' *SearchAdvanced class pairs such a search with a result-row type and optional saved-search
' references, and each *SearchBasic class holds per-field conditions for one record kind. A caller
' builds basic and join objects, assigns them to a search, optionally wraps that in an advanced
' search, and hands the root to an XML serializer that reads the properties back. No member
' validates or copies its value, so every object starts with all members Nothing and unset members
' are omitted from the output.
Option Strict Off
Option Explicit On


Namespace com.netsuite.webservices

    ''' <summary>
    ''' Criteria for searching custom records: basic holds conditions on the record's own fields,
    ''' and each join property holds conditions on a related record kind, reusing that kind's basic
    ''' criteria class. DebuggerStepThrough makes the debugger step over these accessors.
    ''' DesignerCategory("code") keeps the class opening in code view. XmlType qualifies the
    ''' serialized type with the customization namespace rather than the common one used by the
    ''' basic classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordSearch
        Inherits SearchRecord

        ''' <summary>
        ''' Conditions on the custom record itself; when left Nothing the serializer writes no basic
        ''' element, and the search carries only whatever joins are set.
        ''' </summary>
        Private basicField As CustomRecordSearchBasic

        Private fileJoinField As FileSearchBasic

        Private messagesJoinField As MessageSearchBasic

        ''' <summary>
        ''' ownerJoin and userJoin share the EmployeeSearchBasic type but are independent fields.
        ''' Assigning one object to both makes both elements serialize the same conditions, and a
        ''' later change to that object shows up under both.
        ''' </summary>
        Private ownerJoinField As EmployeeSearchBasic

        Private userJoinField As EmployeeSearchBasic

        ''' <summary>
        ''' Conditions on notes attached to the record; like every join in this class it is optional
        ''' and starts as Nothing.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic

        ''' <summary>
        ''' Joins to record kinds that have no dedicated property here; an array, so any number can
        ''' be sent, and Nothing means none.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As CustomRecordSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Setters in this file store the given reference as is, with no validation or
                ' copying, so the caller keeps sharing the object and edits made after assignment
                ' still reach the serializer.
                Me.basicField = value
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

        Public Property ownerJoin() As EmployeeSearchBasic
            Get
                Return Me.ownerJoinField
            End Get
            Set
                Me.ownerJoinField = value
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
        ''' XmlElement on an array property writes each entry as its own customSearchJoin element
        ''' directly inside the search, with no wrapping list element. An array of two joins yields
        ''' two sibling elements, and Nothing or an empty array yields none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Only the array reference is kept, so replacing an element of the caller's array
                ' afterwards changes what gets serialized. ReDim on the caller's variable
                ' allocates a new array and leaves this one untouched.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Per-field conditions on a custom record, qualified with the common namespace shared by the
    ''' other basic classes in this file. Each property is one optional condition; those left
    ''' Nothing are omitted, so only set members appear in the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchBasic
        Inherits SearchRecordBasic

        ''' <summary>
        ''' recType is typed RecordRef, the only member of this class that is neither a Search*Field
        ''' nor the custom field array.
        ''' </summary>
        Private recTypeField As RecordRef

        Private availableOfflineField As SearchBooleanField

        Private createdField As SearchDateField

        ''' <summary>
        ''' The external id has two separate conditions: externalId as a multi-select and
        ''' externalIdString as a string. Nothing in this class relates them, and both are
        ''' serialized if both are set.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField

        Private externalIdStringField As SearchStringField

        ''' <summary>
        ''' id and internalIdNumber are long conditions and internalId (below) is a multi-select;
        ''' each is set and serialized independently of the other two.
        ''' </summary>
        Private idField As SearchLongField

        Private internalIdField As SearchMultiSelectField

        Private internalIdNumberField As SearchLongField

        ''' <summary>
        ''' Nothing omits the isInactive element entirely, which differs from sending a boolean
        ''' condition; the same holds for availableOffline.
        ''' </summary>
        Private isInactiveField As SearchBooleanField

        Private lastModifiedField As SearchDateField

        Private lastModifiedByField As SearchMultiSelectField

        Private nameField As SearchStringField

        Private ownerField As SearchMultiSelectField

        Private parentField As SearchMultiSelectField

        ''' <summary>
        ''' Conditions on the record's custom fields, one SearchCustomField per entry.
        ''' </summary>
        Private customFieldListField() As SearchCustomField

        Public Property recType() As RecordRef
            Get
                Return Me.recTypeField
            End Get
            Set
                Me.recTypeField = value
            End Set
        End Property

        Public Property availableOffline() As SearchBooleanField
            Get
                Return Me.availableOfflineField
            End Get
            Set
                Me.availableOfflineField = value
            End Set
        End Property

        Public Property created() As SearchDateField
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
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

        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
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

        Public Property lastModifiedBy() As SearchMultiSelectField
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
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

        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem makes the serializer write a customFieldList wrapper holding one
        ''' customField child per entry, with the children in the core namespace rather than this
        ''' class's common namespace. IsNullable:=false means Nothing entries produce no element, so
        ''' an array {a, Nothing, b} serializes as two customField children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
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
    ''' Advanced search over manufacturing operation tasks: criteria carries a
    ''' ManufacturingOperationTaskSearch, columns a ManufacturingOperationTaskSearchRow, and two
    ''' string attributes can reference a saved search. All four members are optional and
    ''' independent of each other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:supplychain_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingOperationTaskSearchAdvanced
        Inherits SearchRecord

        ''' <summary>
        ''' Holds the whole ManufacturingOperationTaskSearch declared below, so its basic and join
        ''' conditions arrive here as one nested object.
        ''' </summary>
        Private criteriaField As ManufacturingOperationTaskSearch

        Private columnsField As ManufacturingOperationTaskSearchRow

        ''' <summary>
        ''' Saved-search references are plain strings with no format check; they are written as
        ''' attributes, not child elements.
        ''' </summary>
        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As ManufacturingOperationTaskSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As ManufacturingOperationTaskSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute writes savedSearchId as an attribute on this search's element; when the
        ''' property is Nothing the attribute is left out.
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
        ''' savedSearchScriptId is a second saved-search reference. Nothing here chooses between it
        ''' and savedSearchId, so both attributes are written when both are set.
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
    ''' Criteria for manufacturing operation tasks: basic conditions on the task plus joins to a
    ''' predecessor task, a user, the work order and custom records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:supplychain_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingOperationTaskSearch
        Inherits SearchRecord

        Private basicField As ManufacturingOperationTaskSearchBasic

        ''' <summary>
        ''' predecessorJoin reuses ManufacturingOperationTaskSearchBasic, the same class as basic.
        ''' Filtering a task and its predecessor differently needs two separate instances; one
        ''' instance assigned to both serializes identical conditions in both places.
        ''' </summary>
        Private predecessorJoinField As ManufacturingOperationTaskSearchBasic

        Private userJoinField As EmployeeSearchBasic

        ''' <summary>
        ''' The work order join is typed as the general TransactionSearchBasic, so its conditions
        ''' are that class's members.
        ''' </summary>
        Private workOrderJoinField As TransactionSearchBasic

        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As ManufacturingOperationTaskSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property

        Public Property predecessorJoin() As ManufacturingOperationTaskSearchBasic
            Get
                Return Me.predecessorJoinField
            End Get
            Set
                Me.predecessorJoinField = value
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

        Public Property workOrderJoin() As TransactionSearchBasic
            Get
                Return Me.workOrderJoinField
            End Get
            Set
                Me.workOrderJoinField = value
            End Set
        End Property

        ''' <summary>
        ''' Same repeated customSearchJoin layout as in CustomRecordSearch: no wrapper, one element
        ''' per array entry.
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
    ''' Advanced search over manufacturing routings, built like the operation-task version: a
    ''' ManufacturingRoutingSearch as criteria, a ManufacturingRoutingSearchRow as columns and two
    ''' optional saved-search attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:supplychain_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingRoutingSearchAdvanced
        Inherits SearchRecord

        Private criteriaField As ManufacturingRoutingSearch

        Private columnsField As ManufacturingRoutingSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As ManufacturingRoutingSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As ManufacturingRoutingSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute, not an element; Nothing omits it.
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

    ''' <summary>
    ''' Routing criteria: besides its own basic conditions, a routing search can carry joins on
    ''' item, location, cost template, work center and user, plus any number of custom record joins.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:supplychain_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingRoutingSearch
        Inherits SearchRecord

        ''' <summary>
        ''' Basic conditions use ManufacturingRoutingSearchBasic, declared further down in this
        ''' file.
        ''' </summary>
        Private basicField As ManufacturingRoutingSearchBasic

        Private itemJoinField As ItemSearchBasic

        Private locationJoinField As LocationSearchBasic

        ''' <summary>
        ''' The cost template join uses ManufacturingCostTemplateSearchBasic, the same class that
        ''' ManufacturingCostTemplateSearch uses for its own basic conditions, so a change to that
        ''' class affects both searches.
        ''' </summary>
        Private manufacturingCostTemplateJoinField As ManufacturingCostTemplateSearchBasic

        ''' <summary>
        ''' The work center join is typed EntityGroupSearchBasic; the conditions available on it are
        ''' that class's members.
        ''' </summary>
        Private manufacturingWorkCenterJoinField As EntityGroupSearchBasic

        Private userJoinField As EmployeeSearchBasic

        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As ManufacturingRoutingSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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

        Public Property locationJoin() As LocationSearchBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property

        Public Property manufacturingCostTemplateJoin() As ManufacturingCostTemplateSearchBasic
            Get
                Return Me.manufacturingCostTemplateJoinField
            End Get
            Set
                Me.manufacturingCostTemplateJoinField = value
            End Set
        End Property

        Public Property manufacturingWorkCenterJoin() As EntityGroupSearchBasic
            Get
                Return Me.manufacturingWorkCenterJoinField
            End Get
            Set
                Me.manufacturingWorkCenterJoinField = value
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
    ''' Per-field conditions on a manufacturing routing, in the common namespace. The members cover
    ''' identity (externalId, internalId and their variants), flags (isDefault, isInactive,
    ''' autoCalculateLag), linked records (item, location, subsidiary, cost template, work center)
    ''' as multi-select conditions, and numeric or text operation values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class ManufacturingRoutingSearchBasic
        Inherits SearchRecordBasic

        Private autoCalculateLagField As SearchBooleanField

        Private externalIdField As SearchMultiSelectField

        Private externalIdStringField As SearchStringField

        Private internalIdField As SearchMultiSelectField

        Private internalIdNumberField As SearchLongField

        Private isDefaultField As SearchBooleanField

        Private isInactiveField As SearchBooleanField

        ''' <summary>
        ''' subsidiaryField sits among the identity fields while its property is declared last in
        ''' the class. The XML serializer reads only the public properties and ignores private
        ''' fields, so this field's position has no effect on output.
        ''' </summary>
        Private subsidiaryField As SearchMultiSelectField

        Private itemField As SearchMultiSelectField

        ''' <summary>
        ''' Lag has four independent conditions: autoCalculateLag (boolean), lagAmount (double),
        ''' lagType (enum multi-select) and lagUnits (string). None is derived from another, so a
        ''' caller may set any subset.
        ''' </summary>
        Private lagAmountField As SearchDoubleField

        Private lagTypeField As SearchEnumMultiSelectField

        Private lagUnitsField As SearchStringField

        Private locationField As SearchMultiSelectField

        Private manufacturingCostTemplateField As SearchMultiSelectField

        Private manufacturingWorkCenterField As SearchMultiSelectField

        Private memoField As SearchStringField

        Private nameField As SearchStringField

        Private operationNameField As SearchStringField

        ''' <summary>
        ''' operationYield, runRate and setupTime are double conditions; sequence is the only long
        ''' condition among the operation values.
        ''' </summary>
        Private operationYieldField As SearchDoubleField

        Private runRateField As SearchDoubleField

        Private sequenceField As SearchLongField

        Private setupTimeField As SearchDoubleField

        Private customFieldListField() As SearchCustomField

        Public Property autoCalculateLag() As SearchBooleanField
            Get
                Return Me.autoCalculateLagField
            End Get
            Set
                Me.autoCalculateLagField = value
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

        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property

        Public Property isDefault() As SearchBooleanField
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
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

        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        Public Property lagAmount() As SearchDoubleField
            Get
                Return Me.lagAmountField
            End Get
            Set
                Me.lagAmountField = value
            End Set
        End Property

        Public Property lagType() As SearchEnumMultiSelectField
            Get
                Return Me.lagTypeField
            End Get
            Set
                Me.lagTypeField = value
            End Set
        End Property

        Public Property lagUnits() As SearchStringField
            Get
                Return Me.lagUnitsField
            End Get
            Set
                Me.lagUnitsField = value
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

        Public Property manufacturingCostTemplate() As SearchMultiSelectField
            Get
                Return Me.manufacturingCostTemplateField
            End Get
            Set
                Me.manufacturingCostTemplateField = value
            End Set
        End Property

        Public Property manufacturingWorkCenter() As SearchMultiSelectField
            Get
                Return Me.manufacturingWorkCenterField
            End Get
            Set
                Me.manufacturingWorkCenterField = value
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

        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        Public Property operationName() As SearchStringField
            Get
                Return Me.operationNameField
            End Get
            Set
                Me.operationNameField = value
            End Set
        End Property

        Public Property operationYield() As SearchDoubleField
            Get
                Return Me.operationYieldField
            End Get
            Set
                Me.operationYieldField = value
            End Set
        End Property

        Public Property runRate() As SearchDoubleField
            Get
                Return Me.runRateField
            End Get
            Set
                Me.runRateField = value
            End Set
        End Property

        Public Property sequence() As SearchLongField
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
            End Set
        End Property

        Public Property setupTime() As SearchDoubleField
            Get
                Return Me.setupTimeField
            End Get
            Set
                Me.setupTimeField = value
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
        ''' customField entries go in the core namespace inside a customFieldList wrapper, and
        ''' Nothing entries are skipped, as in the other basic classes.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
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
    ''' Per-field conditions on a manufacturing cost template. The class serves two roles in this
    ''' file: the basic conditions of ManufacturingCostTemplateSearch and the cost template join of
    ''' ManufacturingRoutingSearch. Adding or removing a property here changes what both can send.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearchBasic
        Inherits SearchRecordBasic

        Private externalIdField As SearchMultiSelectField

        Private externalIdStringField As SearchStringField

        Private internalIdField As SearchMultiSelectField

        Private internalIdNumberField As SearchLongField

        Private isInactiveField As SearchBooleanField

        ''' <summary>
        ''' item is a multi-select condition, the same type as the item condition on the routing
        ''' basic class.
        ''' </summary>
        Private itemField As SearchMultiSelectField

        Private memoField As SearchStringField

        Private nameField As SearchStringField

        Private subsidiaryField As SearchMultiSelectField

        Private customFieldListField() As SearchCustomField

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

        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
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

        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
        ''' Custom-field conditions, serialized with the same wrapper and core-namespace items as
        ''' the other basic classes here.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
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
    ''' Advanced search over cost templates: ManufacturingCostTemplateSearch criteria,
    ''' ManufacturingCostTemplateSearchRow columns and optional saved-search attributes, all Nothing
    ''' until set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:supplychain_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearchAdvanced
        Inherits SearchRecord

        Private criteriaField As ManufacturingCostTemplateSearch

        Private columnsField As ManufacturingCostTemplateSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As ManufacturingCostTemplateSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As ManufacturingCostTemplateSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an XML attribute; a Nothing value leaves the attribute out.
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

    ''' <summary>
    ''' Cost template criteria: its basic conditions, an item join, a user join and custom record
    ''' joins.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:supplychain_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearch
        Inherits SearchRecord

        ''' <summary>
        ''' Same ManufacturingCostTemplateSearchBasic class as the routing search's cost template
        ''' join, so one configured instance can be assigned in either place.
        ''' </summary>
        Private basicField As ManufacturingCostTemplateSearchBasic

        ''' <summary>
        ''' Item join typed ItemSearchBasic, the same class the routing search uses for its item
        ''' join.
        ''' </summary>
        Private itemJoinField As ItemSearchBasic

        Private userJoinField As EmployeeSearchBasic

        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As ManufacturingCostTemplateSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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

        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property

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
    ''' Advanced search over payroll items, in the employees namespace: PayrollItemSearch criteria,
    ''' PayrollItemSearchRow columns and optional saved-search attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.lists.webservices.netsuite.com")>  _
    Public Class PayrollItemSearchAdvanced
        Inherits SearchRecord

        Private criteriaField As PayrollItemSearch

        Private columnsField As PayrollItemSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As PayrollItemSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As PayrollItemSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute rather than element; an unset value produces no attribute.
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

    ''' <summary>
    ''' Payroll item criteria hold basic conditions and custom record joins only; unlike the other
    ''' search classes here, no named join property sits beside basic.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.lists.webservices.netsuite.com")>  _
    Public Class PayrollItemSearch
        Inherits SearchRecord

        Private basicField As PayrollItemSearchBasic

        ''' <summary>
        ''' Custom record joins, written as repeated customSearchJoin elements with no wrapper.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As PayrollItemSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property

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
    ''' Advanced search over employees: EmployeeSearch criteria and EmployeeSearchRow columns. The
    ''' other searches in this file join to employees through EmployeeSearchBasic directly, while
    ''' this class wraps a full EmployeeSearch.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.lists.webservices.netsuite.com")>  _
    Public Class EmployeeSearchAdvanced
        Inherits SearchRecord

        Private criteriaField As EmployeeSearch

        Private columnsField As EmployeeSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As EmployeeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As EmployeeSearchRow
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
    ''' Advanced search over messages, in the communication namespace: MessageSearch criteria,
    ''' MessageSearchRow columns and optional saved-search attributes. CustomRecordSearch's
    ''' messagesJoin is typed MessageSearchBasic, not this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_1.general.webservices.netsuite.com")>  _
    Public Class MessageSearchAdvanced
        Inherits SearchRecord

        Private criteriaField As MessageSearch

        Private columnsField As MessageSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As MessageSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As MessageSearchRow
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

        ''' <summary>
        ''' Like every savedSearchScriptId in this file, an unvalidated string serialized as an
        ''' attribute and omitted when Nothing.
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
