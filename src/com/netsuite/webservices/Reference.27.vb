' Defines plain data classes that XmlSerializer turns into and out of the SOAP messages of a web
' service. They cover request shapes (select-value field description, initialize, saved-search and
' get-all records), their matching result shapes, and several search classes. Each class only
' keeps values in private backing fields behind public properties, and no accessor validates or
' transforms what it holds. Serialization attributes alone decide the wire form: a value paired
' with a Specified flag is written only when that flag is True, arrays either sit inside a wrapper
' element or repeat inline, and some members become XML attributes. Search types nest:
' FairValuePriceSearchAdvanced holds a FairValuePriceSearch, which holds a basic search and
' CustomSearchJoin entries whose SearchRecordBasic payloads resolve through the XmlInclude list.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps the class out of the visual designer; neither affects
    ''' serialization. The XmlType namespace is the core schema namespace the serializer uses for
    ''' this type's XML, so changing it makes the type stop matching the service's messages.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")> _
    Public Class GetSelectValueResult

        Private statusField As Status

        ''' <summary>
        ''' An Integer cannot be Nothing, so a zero here is ambiguous on its own; the serializer
        ''' relies on totalRecordsFieldSpecified to tell a real 0 from an absent element.
        ''' </summary>
        Private totalRecordsField As Integer

        Private totalRecordsFieldSpecified As Boolean

        Private totalPagesField As Integer

        Private totalPagesFieldSpecified As Boolean

        ''' <summary>
        ''' Holds the entries exposed through baseRefList; the array is stored and returned as the
        ''' same reference, with no copy.
        ''' </summary>
        Private baseRefListField() As BaseRef

        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, and XmlSerializer pairs it with totalRecords
        ''' by the Specified name suffix. When it is False, totalRecords is not written even if it
        ''' holds 500. When reading, the serializer sets it True only if the element was present, so
        ''' check it before trusting a 0 in totalRecords.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property

        Public Property totalPages() As Integer
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property

        ''' <summary>
        ''' Same gate as totalRecordsSpecified: setting totalPages to 4 without setting this to True
        ''' sends no totalPages element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property totalPagesSpecified() As Boolean
            Get
                Return Me.totalPagesFieldSpecified
            End Get
            Set
                Me.totalPagesFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a baseRefList wrapper element with one baseRef child per entry.
        ''' IsNullable:=False means a Nothing entry is skipped rather than written as a nil element,
        ''' so a three-item array with one Nothing yields two baseRef children. A Nothing array
        ''' leaves out the wrapper entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("baseRef", IsNullable:=False)> _
        Public Property baseRefList() As BaseRef()
            Get
                Return Me.baseRefListField
            End Get
            Set
                Me.baseRefListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Three optional strings with no flags; any member left as Nothing is simply not written.
    ''' Instances travel in GetSelectValueFieldDescription.filterByValueList as one filterBy element
    ''' each.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class GetSelectFilterByFieldValue

        Private sublistField As String

        Private fieldField As String

        Private internalIdField As String

        Public Property sublist() As String
            Get
                Return Me.sublistField
            End Get
            Set
                Me.sublistField = value
            End Set
        End Property

        Public Property field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property

        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")> _
    Public Class GetSelectValueFilter

        ''' <summary>
        ''' Plain string written as a child element; Nothing leaves the element out.
        ''' </summary>
        Private filterValueField As String

        Private operatorField As GetSelectValueFilterOperator

        Public Property filterValue() As String
            Get
                Return Me.filterValueField
            End Get
            Set
                Me.filterValueField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute writes operator as an attribute on the filter element instead of a child
        ''' element, and the brackets only escape the VB keyword, so the XML name stays operator. It
        ''' has no Specified partner, so unlike SearchMultiSelectField.operator no flag gates
        ''' whether it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property [operator]() As GetSelectValueFilterOperator
            Get
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Combines a recordType value with its flag, customRecordType and customTransactionType
    ''' references, sublist and field names, a customForm reference, one GetSelectValueFilter and an
    ''' array of GetSelectFilterByFieldValue entries. The class does not check which combination is
    ''' filled; every member is sent exactly as set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")> _
    Public Class GetSelectValueFieldDescription

        Private recordTypeField As RecordType

        Private recordTypeFieldSpecified As Boolean

        Private customRecordTypeField As RecordRef

        Private customTransactionTypeField As RecordRef

        Private sublistField As String

        Private fieldField As String

        Private customFormField As RecordRef

        Private filterField As GetSelectValueFilter

        Private filterByValueListField() As GetSelectFilterByFieldValue

        Public Property recordType() As RecordType
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Leaving this False sends no recordType element, even if recordType was assigned; after
        ''' reading, it is True only when the message contained recordType.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property recordTypeSpecified() As Boolean
            Get
                Return Me.recordTypeFieldSpecified
            End Get
            Set
                Me.recordTypeFieldSpecified = value
            End Set
        End Property

        Public Property customRecordType() As RecordRef
            Get
                Return Me.customRecordTypeField
            End Get
            Set
                Me.customRecordTypeField = value
            End Set
        End Property

        Public Property customTransactionType() As RecordRef
            Get
                Return Me.customTransactionTypeField
            End Get
            Set
                Me.customTransactionTypeField = value
            End Set
        End Property

        Public Property sublist() As String
            Get
                Return Me.sublistField
            End Get
            Set
                Me.sublistField = value
            End Set
        End Property

        Public Property field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property

        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property

        Public Property filter() As GetSelectValueFilter
            Get
                Return Me.filterField
            End Get
            Set
                Me.filterField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped in a filterByValueList element with one filterBy child per entry. Nothing
        ''' entries are skipped, and a Nothing array omits the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("filterBy", IsNullable:=False)> _
        Public Property filterByValueList() As GetSelectFilterByFieldValue()
            Get
                Return Me.filterByValueListField
            End Get
            Set
                Me.filterByValueListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries type and reference, plus an optional auxReference and a referenceList. No member
    ''' here has a Specified flag.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class InitializeRecord

        Private typeField As InitializeType

        Private referenceField As InitializeRef

        Private auxReferenceField As InitializeAuxRef

        Private referenceListField() As InitializeRef

        Public Property type() As InitializeType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        Public Property reference() As InitializeRef
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property

        Public Property auxReference() As InitializeAuxRef
            Get
                Return Me.auxReferenceField
            End Get
            Set
                Me.auxReferenceField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a referenceList wrapper holding initializeRef elements; Nothing entries
        ''' are dropped rather than written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("initializeRef", IsNullable:=False)> _
        Public Property referenceList() As InitializeRef()
            Get
                Return Me.referenceListField
            End Get
            Set
                Me.referenceListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds one value that the serializer writes as the getCustomizationType attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")> _
    Public Class CustomizationType

        Private getCustomizationTypeField As GetCustomizationType

        Private getCustomizationTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Written only when getCustomizationTypeSpecified is True. With the flag False, the
        ''' instance serializes as an element with no attribute at all.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property getCustomizationType() As GetCustomizationType
            Get
                Return Me.getCustomizationTypeField
            End Get
            Set
                Me.getCustomizationTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property getCustomizationTypeSpecified() As Boolean
            Get
                Return Me.getCustomizationTypeFieldSpecified
            End Get
            Set
                Me.getCustomizationTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Uses the same status, totalRecords and flag layout as GetAllResult, but its list holds
    ''' RecordRef entries instead of Record objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")> _
    Public Class GetSavedSearchResult

        Private statusField As Status

        Private totalRecordsField As Integer

        Private totalRecordsFieldSpecified As Boolean

        Private recordRefListField() As RecordRef

        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written as recordRefList with recordRef children. The totalRecords count is a separate
        ''' member, and nothing in this class keeps the count and the array length in step.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("recordRef", IsNullable:=False)> _
        Public Property recordRefList() As RecordRef()
            Get
                Return Me.recordRefListField
            End Get
            Set
                Me.recordRefListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The element carries a single searchType attribute gated by searchTypeSpecified.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class GetSavedSearchRecord

        Private searchTypeField As SearchRecordType

        Private searchTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Assigning searchType without also setting searchTypeSpecified to True produces an
        ''' element with no searchType attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property searchType() As SearchRecordType
            Get
                Return Me.searchTypeField
            End Get
            Set
                Me.searchTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property searchTypeSpecified() As Boolean
            Get
                Return Me.searchTypeFieldSpecified
            End Get
            Set
                Me.searchTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a status with an optional totalRecords count (gated by totalRecordsSpecified) and the
    ''' returned records.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class GetAllResult

        Private statusField As Status

        Private totalRecordsField As Integer

        Private totalRecordsFieldSpecified As Boolean

        Private recordListField() As Record

        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Items are typed as Record, so a derived instance is written with an xsi:type naming its
        ''' actual class, and the serializer must recognise that class. Null entries are skipped and
        ''' a Nothing array omits the recordList wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("record", IsNullable:=False)> _
        Public Property recordList() As Record()
            Get
                Return Me.recordListField
            End Get
            Set
                Me.recordListField = value
            End Set
        End Property
    End Class

    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class GetAllRecord

        Private recordTypeField As GetAllRecordType

        Private recordTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Attribute gated by recordTypeSpecified in the same way as
        ''' GetSavedSearchRecord.searchType; unset, the element is sent bare.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property recordType() As GetAllRecordType
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property recordTypeSpecified() As Boolean
            Get
                Return Me.recordTypeFieldSpecified
            End Get
            Set
                Me.recordTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Uses the common schema namespace rather than core, unlike most classes here, so its XML is
    ''' qualified differently. It pairs a customizationRef with a search object whose concrete class
    ''' is only known at run time.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")> _
    Public Class CustomSearchJoin

        Private customizationRefField As CustomizationRef

        Private searchRecordBasicField As SearchRecordBasic

        Public Property customizationRef() As CustomizationRef
            Get
                Return Me.customizationRefField
            End Get
            Set
                Me.customizationRefField = value
            End Set
        End Property

        ''' <summary>
        ''' Declared as the MustInherit SearchRecordBasic, so the value must be one of its
        ''' subclasses. The serializer writes it with an xsi:type and can do so only for classes
        ''' named in SearchRecordBasic's XmlInclude attributes.
        ''' </summary>
        Public Property searchRecordBasic() As SearchRecordBasic
            Get
                Return Me.searchRecordBasicField
            End Get
            Set
                Me.searchRecordBasicField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' XmlInclude registers each listed subclass with XmlSerializer, so that a member typed
    ''' SearchRecordBasic, such as CustomSearchJoin.searchRecordBasic, can carry any of them and be
    ''' read back as the right class. A subclass not in this list makes serialization throw
    ''' InvalidOperationException when such an instance is assigned. The class itself is
    ''' MustInherit, declares no members and derives from SearchRecord.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryDetailSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntitySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalendarEventSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunitySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmployeeSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PhoneCallSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecScheduleSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecTemplateSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BinSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepartmentSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LocationSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ClassificationSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteCategorySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeBillSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubsidiarySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GiftCertificateSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IssueSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GroupMemberSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BudgetSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskAssignmentSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NexusSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OriginatingLeadSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberBinSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemBinNumberSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingOperationTaskSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FairValuePriceSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerMessageSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemDemandPlanSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSupplyPlanSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CurrencyRateSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemRevisionSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayrollItemSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingRoutingSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OtherNameCategorySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceAllocationSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingScheduleSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GlobalAccountMappingSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntrySearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheetSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingTransactionSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddressSearchBasic)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearchBasic))> _
    Public MustInherit Class SearchRecordBasic
        Inherits SearchRecord

    End Class

    ''' <summary>
    ''' Uses the accounting lists schema namespace. It combines criteria (a FairValuePriceSearch)
    ''' and columns (a FairValuePriceSearchRow) with two saved-search identifiers. All four are
    ''' omitted when Nothing, so an instance with only savedSearchId set serializes as an empty
    ''' element carrying that one attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
    Public Class FairValuePriceSearchAdvanced
        Inherits SearchRecord

        Private criteriaField As FairValuePriceSearch

        ''' <summary>
        ''' The result-column shape sits beside criteria as a sibling child element.
        ''' </summary>
        Private columnsField As FairValuePriceSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As FairValuePriceSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As FairValuePriceSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' savedSearchId and savedSearchScriptId are strings written as attributes of this element,
        ''' not as children. The class does not check how many of the two are set or whether they
        ''' agree with criteria.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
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
    ''' Holds the basic criteria and any number of custom joins. It derives from SearchRecord rather
    ''' than SearchRecordBasic, so it is not one of the types in SearchRecordBasic's XmlInclude
    ''' list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")> _
    Public Class FairValuePriceSearch
        Inherits SearchRecord

        ''' <summary>
        ''' Typed as the concrete FairValuePriceSearchBasic, so it needs no xsi:type lookup to be
        ''' read back.
        ''' </summary>
        Private basicField As FairValuePriceSearchBasic

        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As FairValuePriceSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array flattens it: each CustomSearchJoin becomes its own
        ''' customSearchJoin element directly inside this one, with no wrapper. Two joins therefore
        ''' produce two sibling elements, and a Nothing array produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")> _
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
    ''' Holds a set of RecordRef values plus an optional operator attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")> _
    Public Class SearchMultiSelectField

        Private searchValueField() As RecordRef

        Private operatorField As SearchMultiSelectFieldOperator

        Private operatorFieldSpecified As Boolean

        ''' <summary>
        ''' Flattened the same way as customSearchJoin: each RecordRef becomes a sibling searchValue
        ''' element. A Nothing array writes no searchValue elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("searchValue")> _
        Public Property searchValue() As RecordRef()
            Get
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute, and only when operatorSpecified is True; with the flag False
        ''' the element carries just its searchValue children.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property [operator]() As SearchMultiSelectFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property

        ''' <summary>
        ''' On read, the serializer sets this True when the operator attribute was present. Callers
        ''' building a request must set it themselves after assigning operator.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
