' Declares XML-serializable search holders for web-service calls. Two basic search classes each
' carry one typed filter per searchable property plus an array of custom-field filters. An
' advanced search class pairs a criteria object with a columns object and two optional
' saved-search identifiers. None of the classes has logic: each property reads or writes its own
' private backing field, and nothing is validated, combined or copied. A caller assigns only the
' filters it needs and leaves the rest Nothing, and the XmlSerializer leaves those Nothing members
' out of the XML it writes. The XmlType attributes bind each class to an XML namespace, so the
' names and namespaces on the wire come from these declarations.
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
    ''' XmlType qualifies PartnerSearchBasic's XML type with the common platform namespace, so the
    ''' serialized type only matches the service schema while this string is unchanged.
    ''' DebuggerStepThrough makes the debugger step over these one-line accessors.
    ''' DesignerCategory("code") makes Visual Studio open the file as code rather than in a
    ''' component designer.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PartnerSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Every backing field starts as Nothing, and the class has no constructor to change that.
        ''' A filter only reaches the serialized XML after its property has been assigned, so an
        ''' empty instance writes none of the elements declared here.
        ''' </summary>
        Private addressField As SearchStringField
        
        Private addresseeField As SearchStringField
        
        Private addressLabelField As SearchStringField
        
        Private addressPhoneField As SearchStringField
        
        ''' <summary>
        ''' assignTasks is the first of several SearchBooleanField members. Leaving one Nothing
        ''' writes no element at all, which is not the same as assigning a filter object that tests
        ''' for false.
        ''' </summary>
        Private assignTasksField As SearchBooleanField
        
        Private attentionField As SearchStringField
        
        Private billAddressField As SearchStringField
        
        ''' <summary>
        ''' category, class, commissionPlan, department, group, location, parent, promoCode,
        ''' subsidiary and the externalId/internalId pair are typed SearchMultiSelectField, not
        ''' SearchStringField. Code building a search must construct the matching field type for
        ''' each property it sets.
        ''' </summary>
        Private categoryField As SearchMultiSelectField
        
        Private cityField As SearchStringField
        
        Private classField As SearchMultiSelectField
        
        Private commentsField As SearchStringField
        
        Private commissionPlanField As SearchMultiSelectField
        
        ''' <summary>
        ''' country is a SearchEnumMultiSelectField, a different type from SearchMultiSelectField.
        ''' emailPreference, globalSubscriptionStatus, language, level, otherRelationships and
        ''' permission share that enum type.
        ''' </summary>
        Private countryField As SearchEnumMultiSelectField
        
        Private countyField As SearchStringField
        
        ''' <summary>
        ''' dateCreated and lastModifiedDate are the only SearchDateField members in this class.
        ''' </summary>
        Private dateCreatedField As SearchDateField
        
        Private departmentField As SearchMultiSelectField
        
        Private eligibleForCommissionField As SearchBooleanField
        
        Private emailField As SearchStringField
        
        Private emailPreferenceField As SearchEnumMultiSelectField
        
        Private entityIdField As SearchStringField
        
        ''' <summary>
        ''' externalId and externalIdString are independent fields of different types, and so are
        ''' internalId and internalIdNumber below. Setting both members of a pair writes both
        ''' elements, and nothing here reconciles them.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private faxField As SearchStringField
        
        Private firstNameField As SearchStringField
        
        Private giveAccessField As SearchBooleanField
        
        Private globalSubscriptionStatusField As SearchEnumMultiSelectField
        
        Private groupField As SearchMultiSelectField
        
        Private hasDuplicatesField As SearchBooleanField
        
        Private imageField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' internalIdNumber is the only SearchLongField member in PartnerSearchBasic.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private isDefaultBillingField As SearchBooleanField
        
        Private isDefaultShippingField As SearchBooleanField
        
        Private isInactiveField As SearchBooleanField
        
        Private isPersonField As SearchBooleanField
        
        Private languageField As SearchEnumMultiSelectField
        
        Private lastModifiedDateField As SearchDateField
        
        Private lastNameField As SearchStringField
        
        Private levelField As SearchEnumMultiSelectField
        
        Private locationField As SearchMultiSelectField
        
        Private middleNameField As SearchStringField
        
        Private otherRelationshipsField As SearchEnumMultiSelectField
        
        Private parentField As SearchMultiSelectField
        
        Private partnerCodeField As SearchStringField
        
        Private permissionField As SearchEnumMultiSelectField
        
        Private phoneField As SearchStringField
        
        Private phoneticNameField As SearchStringField
        
        Private promoCodeField As SearchMultiSelectField
        
        Private salutationField As SearchStringField
        
        Private shipAddressField As SearchStringField
        
        Private stateField As SearchStringField
        
        Private subsidiaryField As SearchMultiSelectField
        
        Private titleField As SearchStringField
        
        Private uRLField As SearchStringField
        
        Private zipCodeField As SearchStringField
        
        ''' <summary>
        ''' The custom-field array is stored as the exact reference the caller assigns. Changing its
        ''' elements after assignment changes what is serialized later, and reassigning the property
        ''' replaces the whole array rather than merging into it.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        ''' <summary>
        ''' Every property below is a pass-through: Get returns the backing field and Set overwrites
        ''' it with value, with no checks, events or copies. The XmlSerializer takes element names
        ''' from these property names, so renaming a property changes the XML written even if its
        ''' field keeps its name.
        ''' </summary>
        Public Property address() As SearchStringField
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        Public Property addressee() As SearchStringField
            Get
                Return Me.addresseeField
            End Get
            Set
                Me.addresseeField = value
            End Set
        End Property
        
        Public Property addressLabel() As SearchStringField
            Get
                Return Me.addressLabelField
            End Get
            Set
                Me.addressLabelField = value
            End Set
        End Property
        
        Public Property addressPhone() As SearchStringField
            Get
                Return Me.addressPhoneField
            End Get
            Set
                Me.addressPhoneField = value
            End Set
        End Property
        
        Public Property assignTasks() As SearchBooleanField
            Get
                Return Me.assignTasksField
            End Get
            Set
                Me.assignTasksField = value
            End Set
        End Property
        
        Public Property attention() As SearchStringField
            Get
                Return Me.attentionField
            End Get
            Set
                Me.attentionField = value
            End Set
        End Property
        
        Public Property billAddress() As SearchStringField
            Get
                Return Me.billAddressField
            End Get
            Set
                Me.billAddressField = value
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
        
        Public Property city() As SearchStringField
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Class, which lets the property, and
        ''' therefore its serialized element, be named class.
        ''' </summary>
        Public Property [class]() As SearchMultiSelectField
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property comments() As SearchStringField
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        Public Property commissionPlan() As SearchMultiSelectField
            Get
                Return Me.commissionPlanField
            End Get
            Set
                Me.commissionPlanField = value
            End Set
        End Property
        
        Public Property country() As SearchEnumMultiSelectField
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property county() As SearchStringField
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing here, as with any property in this class, removes the filter from the
        ''' next serialization, because the getter simply hands back whatever was last stored.
        ''' </summary>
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
        
        Public Property eligibleForCommission() As SearchBooleanField
            Get
                Return Me.eligibleForCommissionField
            End Get
            Set
                Me.eligibleForCommissionField = value
            End Set
        End Property
        
        Public Property email() As SearchStringField
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property emailPreference() As SearchEnumMultiSelectField
            Get
                Return Me.emailPreferenceField
            End Get
            Set
                Me.emailPreferenceField = value
            End Set
        End Property
        
        Public Property entityId() As SearchStringField
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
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
        
        Public Property fax() As SearchStringField
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        Public Property firstName() As SearchStringField
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property giveAccess() As SearchBooleanField
            Get
                Return Me.giveAccessField
            End Get
            Set
                Me.giveAccessField = value
            End Set
        End Property
        
        Public Property globalSubscriptionStatus() As SearchEnumMultiSelectField
            Get
                Return Me.globalSubscriptionStatusField
            End Get
            Set
                Me.globalSubscriptionStatusField = value
            End Set
        End Property
        
        Public Property group() As SearchMultiSelectField
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' hasDuplicates is typed SearchBooleanField, so it follows the same
        ''' Nothing-versus-assigned rule as the other boolean filters.
        ''' </summary>
        Public Property hasDuplicates() As SearchBooleanField
            Get
                Return Me.hasDuplicatesField
            End Get
            Set
                Me.hasDuplicatesField = value
            End Set
        End Property
        
        Public Property image() As SearchStringField
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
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
        
        Public Property isDefaultBilling() As SearchBooleanField
            Get
                Return Me.isDefaultBillingField
            End Get
            Set
                Me.isDefaultBillingField = value
            End Set
        End Property
        
        Public Property isDefaultShipping() As SearchBooleanField
            Get
                Return Me.isDefaultShippingField
            End Get
            Set
                Me.isDefaultShippingField = value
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
        
        Public Property isPerson() As SearchBooleanField
            Get
                Return Me.isPersonField
            End Get
            Set
                Me.isPersonField = value
            End Set
        End Property
        
        Public Property language() As SearchEnumMultiSelectField
            Get
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
            End Set
        End Property
        
        Public Property lastModifiedDate() As SearchDateField
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        Public Property lastName() As SearchStringField
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property level() As SearchEnumMultiSelectField
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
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
        
        Public Property middleName() As SearchStringField
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        Public Property otherRelationships() As SearchEnumMultiSelectField
            Get
                Return Me.otherRelationshipsField
            End Get
            Set
                Me.otherRelationshipsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' parent is a multi-select field whose element is named parent. It is a serialized member
        ''' of this class and has no connection to any object hierarchy in the code.
        ''' </summary>
        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        Public Property partnerCode() As SearchStringField
            Get
                Return Me.partnerCodeField
            End Get
            Set
                Me.partnerCodeField = value
            End Set
        End Property
        
        Public Property permission() As SearchEnumMultiSelectField
            Get
                Return Me.permissionField
            End Get
            Set
                Me.permissionField = value
            End Set
        End Property
        
        Public Property phone() As SearchStringField
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        Public Property phoneticName() As SearchStringField
            Get
                Return Me.phoneticNameField
            End Get
            Set
                Me.phoneticNameField = value
            End Set
        End Property
        
        Public Property promoCode() As SearchMultiSelectField
            Get
                Return Me.promoCodeField
            End Get
            Set
                Me.promoCodeField = value
            End Set
        End Property
        
        Public Property salutation() As SearchStringField
            Get
                Return Me.salutationField
            End Get
            Set
                Me.salutationField = value
            End Set
        End Property
        
        Public Property shipAddress() As SearchStringField
            Get
                Return Me.shipAddressField
            End Get
            Set
                Me.shipAddressField = value
            End Set
        End Property
        
        Public Property state() As SearchStringField
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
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
        
        Public Property title() As SearchStringField
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is URL while its backing field is uRLField. Serialization follows the
        ''' property name, so the element is written as URL whatever the field's casing.
        ''' </summary>
        Public Property URL() As SearchStringField
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
            End Set
        End Property
        
        Public Property zipCode() As SearchStringField
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem writes each array entry as a customField element qualified with the core
        ''' namespace rather than the class's common namespace, inside a wrapper element named after
        ''' the property. With IsNullable:=false, an entry that is Nothing is not written as a nil
        ''' element. A Nothing array omits the wrapper entirely, while an empty array writes an
        ''' empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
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
    ''' PayrollItemSearchBasic follows the same pattern as PartnerSearchBasic with a much shorter
    ''' filter set. It uses the same XML namespace and the same debugger and designer attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PayrollItemSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Here the two identifier pairs are declared first, ahead of the payroll filters. As in
        ''' the partner class, each member of a pair is a separate field with its own type.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private expenseAccountField As SearchMultiSelectField
        
        ''' <summary>
        ''' itemTypeNoHierarchy is the only SearchEnumMultiSelectField in this class. Every other
        ''' non-identifier filter is a multi-select or string field.
        ''' </summary>
        Private itemTypeNoHierarchyField As SearchEnumMultiSelectField
        
        Private liabilityAccountField As SearchMultiSelectField
        
        Private nameField As SearchStringField
        
        Private subsidiaryField As SearchMultiSelectField
        
        Private vendorField As SearchMultiSelectField
        
        Private customFieldListField() As SearchCustomField
        
        ''' <summary>
        ''' These accessors behave exactly like the partner ones: they store and return one
        ''' reference each, and a value left Nothing is skipped during serialization.
        ''' </summary>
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
        
        Public Property expenseAccount() As SearchMultiSelectField
            Get
                Return Me.expenseAccountField
            End Get
            Set
                Me.expenseAccountField = value
            End Set
        End Property
        
        Public Property itemTypeNoHierarchy() As SearchEnumMultiSelectField
            Get
                Return Me.itemTypeNoHierarchyField
            End Get
            Set
                Me.itemTypeNoHierarchyField = value
            End Set
        End Property
        
        Public Property liabilityAccount() As SearchMultiSelectField
            Get
                Return Me.liabilityAccountField
            End Get
            Set
                Me.liabilityAccountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' name is the only string filter in this class besides externalIdString.
        ''' </summary>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' subsidiary has the same name and SearchMultiSelectField type as in PartnerSearchBasic,
        ''' but the two classes keep separate fields, so setting one never affects the other.
        ''' </summary>
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property vendor() As SearchMultiSelectField
            Get
                Return Me.vendorField
            End Get
            Set
                Me.vendorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in the partner class, custom-field entries are written as core-namespace customField
        ''' items, entries that are Nothing are not written as nil, and the stored array is the
        ''' caller's own reference.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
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
    ''' OpportunitySearchAdvanced is bound to the sales transactions namespace and derives from
    ''' SearchRecord directly, not from SearchRecordBasic. Its three attributes are listed in a
    ''' different order, which does not change their effect.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:sales_2016_1.transactions.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class OpportunitySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' criteria holds an OpportunitySearch and columns an OpportunitySearchRow. The class never
        ''' links the two, so each is set, serialized and left Nothing independently of the other.
        ''' </summary>
        Private criteriaField As OpportunitySearch
        
        Private columnsField As OpportunitySearchRow
        
        ''' <summary>
        ''' savedSearchIdField and savedSearchScriptIdField are plain strings that start as Nothing.
        ''' Unlike every other member in this file, they serialize as XML attributes rather than
        ''' child elements.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As OpportunitySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The columns object is written as a child element next to criteria. While it is Nothing,
        ''' that element is omitted, and criteria is still written if it is set.
        ''' </summary>
        Public Property columns() As OpportunitySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute writes this value as an attribute on this record's own element. While the
        ''' string is Nothing, no attribute is written.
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
        ''' Both saved-search attributes can be set at the same time. Nothing in the class chooses
        ''' between them or clears one when the other is assigned, so both are written whenever both
        ''' are non-Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                ' The setter stores the string as given, and no trimming or format check happens
                ' before serialization.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
End Namespace
