' Defines the XML-serializable data classes that describe a search over item account mappings,
' plus the typed filter fields and the account, classification and department criteria it can be
' joined with. An ItemAccountMappingSearchAdvanced holds an ItemAccountMappingSearch. That search
' holds a basic criteria object and one object per join, and each of those holds SearchXxxField
' filter objects. XmlSerializer walks this tree and writes one element per property that is not
' Nothing. A value-typed filter value or operator is written only when its matching xxxSpecified
' flag is True, so callers must set the value and the flag together. Custom-field filters go
' through the abstract SearchCustomField, whose XmlInclude list tells the serializer which
' subclasses may appear, and every accessor stores or returns its backing field without checks.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchDoubleField
        
        ''' <summary>
        ''' First comparison value. It starts at 0.0 and is written only when
        ''' searchValueFieldSpecified is True, so a zero left here by default never reaches the XML.
        ''' </summary>
        Private searchValueField As Double
        
        ''' <summary>
        ''' Backs searchValueSpecified, which XmlSerializer pairs with searchValue through the
        ''' Name-plus-Specified convention. True means the element is written, and on reading, the
        ''' serializer sets it True when the element is present.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second comparison value, kept apart from the first. Nothing in this class checks that it
        ''' is set only together with a fitting operator, or that it relates in any way to
        ''' searchValue.
        ''' </summary>
        Private searchValue2Field As Double
        
        ''' <summary>
        ''' Gate for searchValue2. While False, the second value is left out even if a non-zero
        ''' number was assigned.
        ''' </summary>
        Private searchValue2FieldSpecified As Boolean
        
        ''' <summary>
        ''' Operator, written as an XML attribute named operator. An enum field always holds some
        ''' member, the first one by default, so the attribute is gated by operatorFieldSpecified
        ''' instead of by Nothing.
        ''' </summary>
        Private operatorField As SearchDoubleFieldOperator
        
        ''' <summary>
        ''' Starts False, so a fresh SearchDoubleField serializes with no operator attribute and no
        ''' value elements at all.
        ''' </summary>
        Private operatorFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Double
            Get
                ' Returns the stored number even when the flag is False, so reading 0.0 here does
                ' not show whether a value was supplied; check searchValueSpecified for that.
                Return Me.searchValueField
            End Get
            Set
                ' Assigning does not touch the flag. For example, searchValue = 12.5 alone writes
                ' nothing, while also setting searchValueSpecified = True writes a searchValue
                ' element with text 12.5, formatted culture-invariantly by the serializer.
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML; the serializer only consults it
                ' to decide whether searchValue is emitted.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                ' Setting this True while searchValue is still at its default sends 0.0 as a real
                ' filter value, which is how a search for zero is expressed.
                Me.searchValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchValue2() As Double
            Get
                ' Same rule as searchValue: the number is returned regardless of
                ' searchValue2Specified.
                Return Me.searchValue2Field
            End Get
            Set
                ' A value stored here is only sent once searchValue2Specified is also set to True.
                Me.searchValue2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValue2Specified() As Boolean
            Get
                ' Excluded from the XML by XmlIgnore, like the other Specified flags.
                Return Me.searchValue2FieldSpecified
            End Get
            Set
                Me.searchValue2FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchDoubleFieldOperator
            Get
                ' Before operatorSpecified is set, this returns the enum default, not a value the
                ' caller chose.
                Return Me.operatorField
            End Get
            Set
                ' The brackets only escape the VB keyword Operator; the attribute name in the XML
                ' is plain operator.
                Me.operatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                ' Read by the serializer to decide whether the operator attribute is written.
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchLongField
        
        ''' <summary>
        ''' Same layout and Specified rules as SearchDoubleField but with 64-bit integers, so whole
        ''' numbers from -9223372036854775808 to 9223372036854775807 are sent exactly, with no
        ''' floating-point rounding.
        ''' </summary>
        Private searchValueField As Long
        
        ''' <summary>
        ''' Gate for searchValue. With Long defaulting to 0, this flag is the only way to tell
        ''' "filter on 0" from "no value".
        ''' </summary>
        Private searchValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Optional second operand, sent only when searchValue2FieldSpecified is True.
        ''' </summary>
        Private searchValue2Field As Long
        
        ''' <summary>
        ''' Gate for searchValue2, starting False.
        ''' </summary>
        Private searchValue2FieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses its own SearchLongFieldOperator enum rather than the one for doubles, so operators
        ''' cannot be swapped between the two field types without conversion.
        ''' </summary>
        Private operatorField As SearchLongFieldOperator
        
        ''' <summary>
        ''' Gate for the operator attribute.
        ''' </summary>
        Private operatorFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Long
            Get
                ' Returns 0 until something is assigned, whatever the flag says.
                Return Me.searchValueField
            End Get
            Set
                ' For example, searchValue = 42 with searchValueSpecified = True writes a
                ' searchValue element with text 42; with the flag left False, the 42 stays in
                ' memory only.
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' The serializer reads this to choose between writing searchValue and skipping it.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                ' Also set by the serializer when it reads a document that contains searchValue.
                Me.searchValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchValue2() As Long
            Get
                ' Independent of searchValue; both can be read at any time.
                Return Me.searchValue2Field
            End Get
            Set
                Me.searchValue2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValue2Specified() As Boolean
            Get
                ' Hidden from the XML by XmlIgnore.
                Return Me.searchValue2FieldSpecified
            End Get
            Set
                Me.searchValue2FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchLongFieldOperator
            Get
                ' Returns the default enum member until an operator is assigned.
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                ' Controls whether the operator attribute appears.
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchBooleanField
        
        ''' <summary>
        ''' Only one value and no operator, so the whole filter is this Boolean plus its flag.
        ''' </summary>
        Private searchValueField As Boolean
        
        ''' <summary>
        ''' Because Boolean defaults to False, this flag is what separates "search for False" from
        ''' "no filter". searchValue = False with the flag True writes false; with the flag False it
        ''' writes nothing.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Boolean
            Get
                ' Returns False both when False was chosen and when nothing was set; consult
                ' searchValueSpecified to tell them apart.
                Return Me.searchValueField
            End Get
            Set
                ' Assigning True without setting searchValueSpecified still sends nothing.
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' Read by the serializer, never written as XML itself.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                ' Set it in the same step as searchValue to make the filter take effect.
                Me.searchValueFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ItemAccountMappingSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria tree for the search. When Nothing, no criteria element is written.
        ''' </summary>
        Private criteriaField As ItemAccountMappingSearch
        
        ''' <summary>
        ''' Column selection, written as a columns element and, like criteria, left out when
        ''' Nothing.
        ''' </summary>
        Private columnsField As ItemAccountMappingSearchRow
        
        ''' <summary>
        ''' savedSearchId and savedSearchScriptId are attributes on the enclosing element rather
        ''' than child elements, and each is omitted when Nothing. This class does not check whether
        ''' one, both or neither is set, or whether they agree with criteria.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Second attribute, serialized by the same rule as savedSearchId.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ItemAccountMappingSearch
            Get
                ' Returns the same instance the caller stored, so changes made to it after
                ' assignment are what gets serialized.
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ItemAccountMappingSearchRow
            Get
                ' Same by-reference behaviour as criteria.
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
                ' Any string is accepted and returned as is; no format is enforced here.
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
                ' No check ties this value to savedSearchId.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ItemAccountMappingSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the mapping record's own fields. Each join property below instead holds
        ''' filters on a related record, and every one left as Nothing is simply absent from the
        ''' XML.
        ''' </summary>
        Private basicField As ItemAccountMappingSearchBasic
        
        ''' <summary>
        ''' Join filters typed as ClassificationSearchBasic, written under the element name
        ''' classJoin.
        ''' </summary>
        Private classJoinField As ClassificationSearchBasic
        
        ''' <summary>
        ''' Join filters typed as DepartmentSearchBasic, written as departmentJoin.
        ''' </summary>
        Private departmentJoinField As DepartmentSearchBasic
        
        ''' <summary>
        ''' destinationAccountJoin and sourceAccountJoin share the AccountSearchBasic type but are
        ''' separate properties. Each writes its own element name, so the two filter sets stay
        ''' distinct.
        ''' </summary>
        Private destinationAccountJoinField As AccountSearchBasic
        
        ''' <summary>
        ''' Join filters typed as LocationSearchBasic.
        ''' </summary>
        Private locationJoinField As LocationSearchBasic
        
        ''' <summary>
        ''' Counterpart to destinationAccountJoinField; assigning the same AccountSearchBasic
        ''' instance to both would serialize the same filters twice.
        ''' </summary>
        Private sourceAccountJoinField As AccountSearchBasic
        
        ''' <summary>
        ''' Join filters typed as SubsidiarySearchBasic.
        ''' </summary>
        Private subsidiaryJoinField As SubsidiarySearchBasic
        
        ''' <summary>
        ''' Because XmlElement is applied to the property, each array item is written as a sibling
        ''' customSearchJoin element with no wrapper. A Nothing or empty array writes none.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As ItemAccountMappingSearchBasic
            Get
                ' Returned by reference; editing the returned object edits this search.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property classJoin() As ClassificationSearchBasic
            Get
                ' May return Nothing when no classification join was set.
                Return Me.classJoinField
            End Get
            Set
                Me.classJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property departmentJoin() As DepartmentSearchBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property destinationAccountJoin() As AccountSearchBasic
            Get
                ' Returns the destination-side account filters only; the source side is kept in
                ' sourceAccountJoinField.
                Return Me.destinationAccountJoinField
            End Get
            Set
                Me.destinationAccountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationJoin() As LocationSearchBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sourceAccountJoin() As AccountSearchBasic
            Get
                ' Returns the source-side account filters, separate from destinationAccountJoin.
                Return Me.sourceAccountJoinField
            End Get
            Set
                Me.sourceAccountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiaryJoin() As SubsidiarySearchBasic
            Get
                Return Me.subsidiaryJoinField
            End Get
            Set
                Me.subsidiaryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' The array itself is returned, so changing an element through this getter changes
                ' what gets serialized. Growing or shrinking the array requires assigning a new
                ' one through the setter.
                Return Me.customSearchJoinField
            End Get
            Set
                ' The caller's array is stored directly, so later changes to it by the caller show
                ' up here too.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemAccountMappingSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Each property in this class is an optional filter object. Nothing means no element and
        ''' no filtering on that field, so only the filters the caller builds are sent.
        ''' </summary>
        Private accountingBookField As SearchMultiSelectField
        
        ''' <summary>
        ''' Backs the [class] property; the field name avoids the keyword, and the brackets on the
        ''' property do the same.
        ''' </summary>
        Private classField As SearchMultiSelectField
        
        ''' <summary>
        ''' Uses SearchMultiSelectCustomField, so this filter carries its own internalId and
        ''' scriptId attributes inherited from SearchCustomField.
        ''' </summary>
        Private customDimensionField As SearchMultiSelectCustomField
        
        Private departmentField As SearchMultiSelectField
        
        Private destinationAccountField As SearchMultiSelectField
        
        ''' <summary>
        ''' effectiveDate and endDate are two separate SearchDateField filters. Nothing here checks
        ''' that they are consistent with each other.
        ''' </summary>
        Private effectiveDateField As SearchDateField
        
        Private endDateField As SearchDateField
        
        ''' <summary>
        ''' externalId and externalIdString offer a multi-select form and a string form. Both may be
        ''' set, and both would then be written.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' internalId takes a SearchMultiSelectField while internalIdNumber takes a
        ''' SearchLongField, so the same identifier can be filtered through either filter type.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Uses SearchLongField, so its value and operator follow the Specified rules of that
        ''' class.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Filter built on SearchEnumMultiSelectField, unlike the reference-based multi-selects
        ''' around it.
        ''' </summary>
        Private itemAccountField As SearchEnumMultiSelectField
        
        Private locationField As SearchMultiSelectField
        
        Private sourceAccountField As SearchMultiSelectField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Heterogeneous list: each entry can be any subclass of SearchCustomField.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property accountingBook() As SearchMultiSelectField
            Get
                Return Me.accountingBookField
            End Get
            Set
                Me.accountingBookField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As SearchMultiSelectField
            Get
                ' The element is still written as class; only the VB identifier needs escaping.
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customDimension() As SearchMultiSelectCustomField
            Get
                ' Returns the custom-field filter instance itself, not a copy.
                Return Me.customDimensionField
            End Get
            Set
                Me.customDimensionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As SearchMultiSelectField
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property destinationAccount() As SearchMultiSelectField
            Get
                Return Me.destinationAccountField
            End Get
            Set
                Me.destinationAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property effectiveDate() As SearchDateField
            Get
                ' Returned as stored; no date-range validation happens in this class.
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As SearchDateField
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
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
                ' Returns Nothing unless a SearchLongField was assigned.
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemAccount() As SearchEnumMultiSelectField
            Get
                ' Returned by reference like the other filters.
                Return Me.itemAccountField
            End Get
            Set
                Me.itemAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As SearchMultiSelectField
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sourceAccount() As SearchMultiSelectField
            Get
                Return Me.sourceAccountField
            End Get
            Set
                Me.sourceAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' XmlArrayItem makes the serializer write a customFieldList wrapper with one
                ' customField element per entry, placed in the core namespace and tagged with
                ' xsi:type naming the concrete subclass. IsNullable false means no xsi:nil
                ' placeholder is written for items.
                Return Me.customFieldListField
            End Get
            Set
                ' The array is stored by reference, so the caller should not reuse it for another
                ' search while this one is still to be sent.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchDateCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchBooleanCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchEnumMultiSelectCustomField)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchMultiSelectCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchStringCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchLongCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchDoubleCustomField))>  _
    Public MustInherit Class SearchCustomField
        
        ''' <summary>
        ''' SearchCustomField is MustInherit, so only its subclasses are created. Its XmlInclude
        ''' list names the eight allowed subclasses, and a new subclass must be added there or the
        ''' serializer cannot write it. This identifier is written as an internalId attribute and
        ''' omitted when Nothing.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Second optional identifier, written as a scriptId attribute. The class requires neither
        ''' identifier to be set.
        ''' </summary>
        Private scriptIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                ' Shared by every subclass, so all custom-field filters expose it.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                ' Returns Nothing unless a script id was assigned.
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchEnumMultiSelectCustomField
        Inherits SearchCustomField
        
        ''' <summary>
        ''' Enum values held as plain strings. With XmlElement on the property, each entry becomes
        ''' its own searchValue element, and a Nothing array writes none.
        ''' </summary>
        Private searchValueField() As String
        
        ''' <summary>
        ''' Operator attribute, gated by operatorFieldSpecified because an enum is never Nothing.
        ''' </summary>
        Private operatorField As SearchEnumMultiSelectFieldOperator
        
        ''' <summary>
        ''' Starts False, so no operator attribute is sent until the caller opts in.
        ''' </summary>
        Private operatorFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("searchValue")>  _
        Public Property searchValue() As String()
            Get
                ' The live array is returned; editing its entries edits the filter.
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchEnumMultiSelectFieldOperator
            Get
                ' Returns the enum default until assigned.
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                ' Checked by the serializer before writing the operator attribute.
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SearchMultiSelectCustomField
        Inherits SearchCustomField
        
        ''' <summary>
        ''' Each ListOrRecordRef entry is written as a separate searchValue element; an empty or
        ''' Nothing array produces none.
        ''' </summary>
        Private searchValueField() As ListOrRecordRef
        
        ''' <summary>
        ''' Uses the SearchMultiSelectFieldOperator enum, which is distinct from the
        ''' enum-multi-select operator above.
        ''' </summary>
        Private operatorField As SearchMultiSelectFieldOperator
        
        ''' <summary>
        ''' Gate for the operator attribute, False until set.
        ''' </summary>
        Private operatorFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("searchValue")>  _
        Public Property searchValue() As ListOrRecordRef()
            Get
                ' The array reference is shared with the caller, not copied.
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchMultiSelectFieldOperator
            Get
                ' Default enum member until assigned.
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                ' Read by the serializer to decide whether operator is written.
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchDoubleCustomField
        Inherits SearchCustomField
        
        ''' <summary>
        ''' Mirrors SearchDoubleField field for field and adds the internalId and scriptId inherited
        ''' from SearchCustomField, so the same Specified rules apply to each value and the
        ''' operator.
        ''' </summary>
        Private searchValueField As Double
        
        ''' <summary>
        ''' Without this flag True, searchValue is dropped even when non-zero.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Optional second operand, subject to its own flag.
        ''' </summary>
        Private searchValue2Field As Double
        
        Private searchValue2FieldSpecified As Boolean
        
        ''' <summary>
        ''' Same SearchDoubleFieldOperator enum as SearchDoubleField, so one operator value can be
        ''' used in both classes.
        ''' </summary>
        Private operatorField As SearchDoubleFieldOperator
        
        Private operatorFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Double
            Get
                ' Returns the raw value whatever the flag says.
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' XmlIgnore keeps this out of the XML.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                Me.searchValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchValue2() As Double
            Get
                Return Me.searchValue2Field
            End Get
            Set
                Me.searchValue2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValue2Specified() As Boolean
            Get
                Return Me.searchValue2FieldSpecified
            End Get
            Set
                Me.searchValue2FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchDoubleFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchLongCustomField
        Inherits SearchCustomField
        
        ''' <summary>
        ''' Long-valued counterpart of SearchDoubleCustomField; integers are sent exactly rather
        ''' than as floating point.
        ''' </summary>
        Private searchValueField As Long
        
        ''' <summary>
        ''' Gate for searchValue; 0 with this flag True is a real filter value.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second operand, gated by searchValue2FieldSpecified.
        ''' </summary>
        Private searchValue2Field As Long
        
        Private searchValue2FieldSpecified As Boolean
        
        ''' <summary>
        ''' Shares SearchLongFieldOperator with SearchLongField.
        ''' </summary>
        Private operatorField As SearchLongFieldOperator
        
        Private operatorFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Long
            Get
                ' Returns 0 until assigned.
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                Return Me.searchValueFieldSpecified
            End Get
            Set
                Me.searchValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchValue2() As Long
            Get
                Return Me.searchValue2Field
            End Get
            Set
                Me.searchValue2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValue2Specified() As Boolean
            Get
                Return Me.searchValue2FieldSpecified
            End Get
            Set
                Me.searchValue2FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchLongFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SearchStringCustomField
        Inherits SearchCustomField
        
        ''' <summary>
        ''' String is a reference type, so unlike the numeric variants there is no
        ''' searchValueSpecified: leaving this Nothing omits the element.
        ''' </summary>
        Private searchValueField As String
        
        ''' <summary>
        ''' The operator still needs its flag because, as an enum, it always has a value.
        ''' </summary>
        Private operatorField As SearchStringFieldOperator
        
        ''' <summary>
        ''' Gate for the operator attribute.
        ''' </summary>
        Private operatorFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As String
            Get
                ' Returns Nothing when no string was assigned.
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchStringFieldOperator
            Get
                ' Returns the default member until an operator is chosen.
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SearchBooleanCustomField
        Inherits SearchCustomField
        
        ''' <summary>
        ''' Single Boolean value with no operator, as in SearchBooleanField.
        ''' </summary>
        Private searchValueField As Boolean
        
        ''' <summary>
        ''' The only way to send False as a filter; searchValue = False alone writes nothing.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Boolean
            Get
                ' False here may mean either "chosen False" or "never set".
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                Return Me.searchValueFieldSpecified
            End Get
            Set
                Me.searchValueFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClassificationSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Each property here is an optional filter on a classification record. Nothing means it is
        ''' left out, so an empty instance adds no conditions.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Numeric counterpart of internalIdField, using SearchLongField rules.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' SearchBooleanField, so filtering for False requires searchValueSpecified on that object.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' name and nameNoHierarchy are separate string filters; both are written if both are set.
        ''' </summary>
        Private nameField As SearchStringField
        
        Private nameNoHierarchyField As SearchStringField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Written through XmlArrayItem as a customFieldList wrapper of customField items, in the
        ''' same way as in ItemAccountMappingSearchBasic.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                ' Returned by reference, like every filter accessor in this class.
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
                ' Returns Nothing if no inactive-status filter was assigned.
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
        Public Property nameNoHierarchy() As SearchStringField
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' The stored array is returned as is.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DepartmentSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Same set of filters as ClassificationSearchBasic, but declared as its own type in the
        ''' common namespace so that it is serialized under the department type name.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter; its Specified flag decides whether a value is sent.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Independent of nameField; setting one does not affect the other.
        ''' </summary>
        Private nameNoHierarchyField As SearchStringField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Custom-field filters, serialized as customField items inside a customFieldList wrapper.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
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
                ' Returned as stored, possibly Nothing.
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
        Public Property nameNoHierarchy() As SearchStringField
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' The live array is returned, so changes to its entries affect this search.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AccountSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' balance uses SearchDoubleField, so an account-balance filter of 0.0 needs
        ''' searchValueSpecified set on that object to be sent.
        ''' </summary>
        Private balanceField As SearchDoubleField
        
        ''' <summary>
        ''' cashFlowRateType, generalRateType and type use SearchEnumMultiSelectField, unlike the
        ''' reference-based multi-selects here.
        ''' </summary>
        Private cashFlowRateTypeField As SearchEnumMultiSelectField
        
        Private category1099MiscField As SearchMultiSelectField
        
        ''' <summary>
        ''' Plain string filter; Nothing leaves it out.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private generalRateTypeField As SearchEnumMultiSelectField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Numeric id filter following SearchLongField rules, next to the multi-select internalId.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' number is a SearchStringField, so the account number is sent as text through a string
        ''' filter rather than a numeric one.
        ''' </summary>
        Private numberField As SearchStringField
        
        ''' <summary>
        ''' Reference-based multi-select filter for the parent property.
        ''' </summary>
        Private parentField As SearchMultiSelectField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Backs the property named type; the name needs no escaping in VB, so no brackets are
        ''' used.
        ''' </summary>
        Private typeField As SearchEnumMultiSelectField
        
        ''' <summary>
        ''' Custom-field filters for accounts, handled like the other customFieldList arrays.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property balance() As SearchDoubleField
            Get
                ' Returned by reference; the value and flags live in the SearchDoubleField object
                ' itself.
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cashFlowRateType() As SearchEnumMultiSelectField
            Get
                Return Me.cashFlowRateTypeField
            End Get
            Set
                Me.cashFlowRateTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property category1099Misc() As SearchMultiSelectField
            Get
                Return Me.category1099MiscField
            End Get
            Set
                Me.category1099MiscField = value
            End Set
        End Property
        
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
        Public Property generalRateType() As SearchEnumMultiSelectField
            Get
                Return Me.generalRateTypeField
            End Get
            Set
                Me.generalRateTypeField = value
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
        Public Property number() As SearchStringField
            Get
                ' Returns Nothing unless a number filter was assigned.
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property type() As SearchEnumMultiSelectField
            Get
                ' Returned as stored; no check that the enum strings are valid.
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' Returns the array reference itself, as the other customFieldList getters do.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
End Namespace
