' Defines XML-serializable search shapes for several list record kinds in the accounting lists
' schema: payment methods, partner, customer and contact categories, note types, expense
' categories, contact roles and accounting periods. Each kind uses the same three-level nesting.
' An Advanced class holds a criteria object, a columns row and two saved-search attributes. The
' criteria class holds a basic filter object and one or more join filters, and the basic class
' holds per-field search filters. State lives only in private backing fields behind unchecked
' get/set properties, so no call order is imposed and nothing is validated; XmlSerializer walks
' these properties to turn a populated object graph into XML and back.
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
    ''' Top of a payment-method search: criteria selects which records match, columns selects the
    ''' result row shape, and the two string attributes carry a saved-search identifier in one of
    ''' two forms. DebuggerStepThroughAttribute makes the debugger step over these accessors.
    ''' DesignerCategoryAttribute("code") keeps the class out of visual designers. XmlType places
    ''' the type in the accounting lists namespace, while the basic filter classes below use the
    ''' common platform namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class PaymentMethodSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Backing field for criteria. It starts as Nothing and is stored by reference exactly as
        ''' assigned, so a PaymentMethodSearch that is changed after assignment is serialized in its
        ''' changed state.
        ''' </summary>
        Private criteriaField As PaymentMethodSearch
        
        ''' <summary>
        ''' Backing field for columns; while it is Nothing, XmlSerializer writes no columns element
        ''' at all.
        ''' </summary>
        Private columnsField As PaymentMethodSearchRow
        
        ''' <summary>
        ''' Held as text rather than a number, so whatever string is assigned reaches the XML
        ''' unchanged.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' Plain pass-through accessor with no validation; assigning Nothing drops the criteria
        ''' element from the output rather than raising an error.
        ''' </summary>
        Public Property criteria() As PaymentMethodSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As PaymentMethodSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttributeAttribute writes this as an attribute of the enclosing element instead of a
        ''' child element. Assigning "42" gives savedSearchId="42", and Nothing omits the attribute.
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
        ''' Independent of savedSearchId: neither setter clears the other, so if both are assigned,
        ''' both attributes are written.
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
    ''' Criteria half of a payment-method search: basic holds filters on the payment method's own
    ''' fields, and userJoin holds filters reached through an employee join. It derives from
    ''' SearchRecord like the Advanced class, so it can be assigned wherever a SearchRecord is
    ''' expected, not only inside criteria.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class PaymentMethodSearch
        Inherits SearchRecord
        
        Private basicField As PaymentMethodSearchBasic
        
        ''' <summary>
        ''' Every criteria class in this file types userJoin as EmployeeSearchBasic, so code that
        ''' builds an employee filter can feed any of them.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Either property may be left Nothing; each is written only when set, and neither setter
        ''' looks at the other.
        ''' </summary>
        Public Property basic() As PaymentMethodSearchBasic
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
    ''' Partner-category counterpart of PaymentMethodSearchAdvanced. The member list and attributes
    ''' match, and only the types of criteria and columns differ, so a change to one Advanced class
    ''' here is best mirrored in the rest to keep their shapes aligned.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class PartnerCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the partner-category criteria object; Nothing means no criteria element is
        ''' written.
        ''' </summary>
        Private criteriaField As PartnerCategorySearch
        
        Private columnsField As PartnerCategorySearchRow
        
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Second saved-search identifier, also kept as raw text and written as an attribute by its
        ''' property below.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As PartnerCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As PartnerCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute; the string is emitted as given, with no trimming or format
        ''' check.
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
    ''' Criteria for partner categories, pairing the partner-category basic filters with the
    ''' employee join. The two are serialized as sibling child elements, with basic first because it
    ''' is declared first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class PartnerCategorySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' This type is the one link that ties this wrapper to PartnerCategorySearchBasic; the
        ''' other criteria classes differ only here and in their extra joins.
        ''' </summary>
        Private basicField As PartnerCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As PartnerCategorySearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same accessor pattern as basic: Get hands back the stored reference unchanged.
        ''' </summary>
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
    ''' Field-level filters for partner categories. XmlSerializer writes one child element per
    ''' non-Nothing property in the order the properties are declared, so reordering properties here
    ''' can change the element order in the XML. The XmlType namespace is the common platform one,
    ''' so these elements sit in a different namespace from the accounting criteria wrapper around
    ''' them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
     Public Class PartnerCategorySearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' externalId appears twice, as this multi-select filter and as the string filter below.
        ''' They are separate fields, so setting one leaves the other as it was.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' internalId likewise comes in a multi-select form here and a SearchLongField form next,
        ''' and each is serialized under its own element name.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter on isInactive; leaving it Nothing puts no condition on that field into
        ''' the XML.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' parent is what sets this class apart from the customer-category basic class, which
        ''' otherwise declares the same members.
        ''' </summary>
        Private parentField As SearchMultiSelectField
        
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
        
        ''' <summary>
        ''' The setter stores whatever is passed, including Nothing, which clears a filter set
        ''' earlier.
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
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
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
        
        ''' <summary>
        ''' Declared last, so when it is set it is the final child element of the basic filter.
        ''' </summary>
        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Note-type Advanced wrapper with the same four members as the others; criteria is
    ''' NoteTypeSearch and columns is NoteTypeSearchRow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class NoteTypeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Nothing until assigned; an unset criteria is simply left out of the serialized element.
        ''' </summary>
        Private criteriaField As NoteTypeSearch
        
        Private columnsField As NoteTypeSearchRow
        
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Paired with savedSearchIdField; both are plain strings, and nothing in this class links
        ''' their values.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As NoteTypeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As NoteTypeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute of the note-type Advanced element rather than as a child
        ''' element.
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
    ''' Criteria wrapper for note types: basic filters plus the employee userJoin, with nothing in
    ''' the class tying their values together.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class NoteTypeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Links this wrapper to NoteTypeSearchBasic, defined just below.
        ''' </summary>
        Private basicField As NoteTypeSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As NoteTypeSearchBasic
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
    ''' Note-type field filters. Unlike the partner and customer category classes, it has a
    ''' description filter, which is declared first and so is written before the id filters when
    ''' set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
     Public Class NoteTypeSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' SearchStringField on description, the same filter type used for name and
        ''' externalIdString.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Numeric form of the internal id filter, typed SearchLongField, next to the multi-select
        ''' internalId above.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last property of this class, so when set it closes the element order.
        ''' </summary>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Expense-category Advanced wrapper with the same four-member shape. Its criteria type,
    ''' ExpenseCategorySearch, is the one criteria class here that also carries custom joins.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class ExpenseCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the expense-category criteria, including any customSearchJoin entries placed in
        ''' it.
        ''' </summary>
        Private criteriaField As ExpenseCategorySearch
        
        Private columnsField As ExpenseCategorySearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As ExpenseCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As ExpenseCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the Advanced element; Nothing leaves it out.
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
    ''' Expense-category criteria. Besides basic and the employee userJoin, it holds an array of
    ''' custom joins, the only criteria class in this file with one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class ExpenseCategorySearch
        Inherits SearchRecord
        
        Private basicField As ExpenseCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Array of joins. Nothing and a zero-length array both produce no customSearchJoin
        ''' elements when serialized, so the XML cannot tell them apart.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As ExpenseCategorySearchBasic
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
        ''' XmlElementAttribute on an array property writes each entry as its own customSearchJoin
        ''' element directly inside this one, with no wrapping list element; a three-entry array
        ''' becomes three sibling customSearchJoin elements after userJoin. Get returns the stored
        ''' array itself, so changing an entry through it changes what this object serializes.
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
    ''' Expense-category field filters, the largest basic class here. It adds account and
    ''' rateRequired filters and a list of custom-field filters to the shared id, name, description
    ''' and inactive filters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
     Public Class ExpenseCategorySearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Multi-select filter on account; declared first, so it is the first child element when
        ''' set.
        ''' </summary>
        Private accountField As SearchMultiSelectField
        
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Boolean filter on rateRequired, a field the other basic classes in this file lack.
        ''' </summary>
        Private rateRequiredField As SearchBooleanField
        
        ''' <summary>
        ''' Custom-field filters held as an array; Nothing leaves the customFieldList element out
        ''' entirely.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        Public Property account() As SearchMultiSelectField
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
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
        
        Public Property rateRequired() As SearchBooleanField
            Get
                Return Me.rateRequiredField
            End Get
            Set
                Me.rateRequiredField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItemAttribute wraps this array: XmlSerializer writes one customFieldList element
        ''' holding one customField child per entry, and those items use the core platform namespace
        ''' named here instead of this class's common namespace. A two-entry array gives a
        ''' customFieldList containing two customField elements. A zero-length array still writes an
        ''' empty customFieldList, unlike Nothing. IsNullable:=false keeps a Nothing entry from
        ''' being written as an xsi:nil element.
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
    ''' Customer-category Advanced wrapper, with the same shape and attributes as the others, typed
    ''' to CustomerCategorySearch and CustomerCategorySearchRow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class CustomerCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Stored by reference as assigned; a CustomerCategorySearch changed afterwards is
        ''' serialized with its changes.
        ''' </summary>
        Private criteriaField As CustomerCategorySearch
        
        Private columnsField As CustomerCategorySearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As CustomerCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As CustomerCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute; for example, "7" gives savedSearchId="7" on this element.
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
    ''' Customer-category criteria with only the two standard members, basic and userJoin.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class CustomerCategorySearch
        Inherits SearchRecord
        
        Private basicField As CustomerCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As CustomerCategorySearchBasic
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
    ''' Customer-category field filters: the six id, name and inactive filters that every basic
    ''' class in this file declares, and nothing more.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
     Public Class CustomerCategorySearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Multi-select externalId filter, kept separate from the string form declared next.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter on isInactive; Nothing adds no condition on that field.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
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
        
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Contact-role Advanced wrapper, matching the other Advanced classes member for member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class ContactRoleSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the contact-role criteria object; it is written as a child element only when not
        ''' Nothing.
        ''' </summary>
        Private criteriaField As ContactRoleSearch
        
        Private columnsField As ContactRoleSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As ContactRoleSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As ContactRoleSearchRow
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
    ''' Contact-role criteria: the basic role filters and the employee join.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class ContactRoleSearch
        Inherits SearchRecord
        
        Private basicField As ContactRoleSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As ContactRoleSearchBasic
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
    ''' Contact-role field filters. Its members match NoteTypeSearchBasic exactly, description
    ''' included, and are declared in the same order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
     Public Class ContactRoleSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Description filter, declared first and therefore written first when set.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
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
    End Class
    
    ''' <summary>
    ''' Contact-category Advanced wrapper with the standard criteria, columns and two saved-search
    ''' attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class ContactCategorySearchAdvanced
        Inherits SearchRecord
        
        Private criteriaField As ContactCategorySearch
        
        Private columnsField As ContactCategorySearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As ContactCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As ContactCategorySearchRow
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
        ''' Script-form saved-search identifier, written as an attribute and independent of
        ''' savedSearchId.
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
    ''' Contact-category criteria, holding the basic filters below and the employee userJoin.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class ContactCategorySearch
        Inherits SearchRecord
        
        Private basicField As ContactCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As ContactCategorySearchBasic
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
    ''' Contact-category field filters: the shared six plus two boolean filters, private and sync.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
     Public Class ContactCategorySearchBasic
        Inherits SearchRecordBasic
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Named privateField because Private is a keyword; the bracketed property below exposes
        ''' it.
        ''' </summary>
        Private privateField As SearchBooleanField
        
        Private syncField As SearchBooleanField
        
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
        
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Square brackets escape the Visual Basic keyword Private so it can be used as a property
        ''' name. XmlSerializer takes the name without brackets, so the element is written as
        ''' private.
        ''' </summary>
        Public Property [private]() As SearchBooleanField
            Get
                Return Me.privateField
            End Get
            Set
                Me.privateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean filter on sync; declared last, so it is the final child element when set.
        ''' </summary>
        Public Property sync() As SearchBooleanField
            Get
                Return Me.syncField
            End Get
            Set
                Me.syncField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Accounting-period Advanced wrapper, the last of this pattern in the file, with
    ''' AccountingPeriodSearch as criteria and AccountingPeriodSearchRow as columns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class AccountingPeriodSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the accounting-period criteria, whose notes join has no counterpart in the other
        ''' criteria classes here.
        ''' </summary>
        Private criteriaField As AccountingPeriodSearch
        
        Private columnsField As AccountingPeriodSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As AccountingPeriodSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As AccountingPeriodSearchRow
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
        ''' Attribute-serialized script identifier; Nothing omits it, and assigning it leaves
        ''' savedSearchId untouched.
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
    ''' Accounting-period criteria. Besides basic and userJoin, it adds a userNotesJoin typed
    ''' NoteSearchBasic, the only criteria class here with a notes join. Each of the three is
    ''' written only when set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
     Public Class AccountingPeriodSearch
        Inherits SearchRecord
        
        Private basicField As AccountingPeriodSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Backing field for the notes join, Nothing until assigned like every other field in these
        ''' classes.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic
        
        Public Property basic() As AccountingPeriodSearchBasic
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
        ''' Declared after userJoin, so the notes join follows the employee join in the serialized
        ''' criteria.
        ''' </summary>
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
