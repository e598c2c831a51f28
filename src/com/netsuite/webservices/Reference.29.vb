' Defines XML-serializable classes that describe searches over global account mappings, billing
' schedules and item revisions. Each search is layered: an advanced class pairs a criteria object
' with a result-row object and two string attributes, a criteria class holds a basic field set
' plus typed join objects, and a basic class holds individual search fields. Every property stores
' or returns its backing field unchanged, so objects are built by plain assignment in any order
' and nothing is checked before serialization. Members left as Nothing are omitted when
' XmlSerializer writes the object.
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
    ''' The XmlType namespace binds this type's XML name to the accounting lists schema.
    ''' DesignerCategory("code") makes Visual Studio open the file in the code editor rather than a
    ''' designer. DebuggerStepThrough makes the debugger step over these trivial accessors.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class GlobalAccountMappingSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria object of the matching search type; its own basic and join members decide which
        ''' filters are written.
        ''' </summary>
        Private criteriaField As GlobalAccountMappingSearch
        
        ''' <summary>
        ''' Row object of the matching type, set independently of criteria; either may be left as
        ''' Nothing and is then not written.
        ''' </summary>
        Private columnsField As GlobalAccountMappingSearchRow
        
        ''' <summary>
        ''' Both string fields below are serialized as XML attributes, not child elements, so they
        ''' must stay simple types.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' Plain get/set with no copy or validation: the caller's object is stored as is, and later
        ''' changes to it show up when this object is serialized.
        ''' </summary>
        Public Property criteria() As GlobalAccountMappingSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As GlobalAccountMappingSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute writes this value as an attribute of the element; a Nothing value writes no
        ''' attribute at all.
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
        ''' Set independently of savedSearchId; nothing here stops both being set, and each
        ''' non-Nothing one is written.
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
    ''' Criteria for the mapping search: one basic field set for the record itself plus one join
    ''' object for each related record type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GlobalAccountMappingSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the mapping record itself; each join field below carries the basic filter set
        ''' of a related record type.
        ''' </summary>
        Private basicField As GlobalAccountMappingSearchBasic
        
        Private classJoinField As ClassificationSearchBasic
        
        Private departmentJoinField As DepartmentSearchBasic
        
        ''' <summary>
        ''' Destination and source joins share the AccountSearchBasic type, so only the property
        ''' name, and thus the element name, tells them apart; swapping the two assignments sends
        ''' each filter set under the other element.
        ''' </summary>
        Private destinationAccountJoinField As AccountSearchBasic
        
        Private locationJoinField As LocationSearchBasic
        
        Private sourceAccountJoinField As AccountSearchBasic
        
        Private subsidiaryJoinField As SubsidiarySearchBasic
        
        ''' <summary>
        ''' Array backing field; unlike the single join fields it can hold several custom joins at
        ''' once.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As GlobalAccountMappingSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property classJoin() As ClassificationSearchBasic
            Get
                Return Me.classJoinField
            End Get
            Set
                Me.classJoinField = value
            End Set
        End Property
        
        Public Property departmentJoin() As DepartmentSearchBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property
        
        Public Property destinationAccountJoin() As AccountSearchBasic
            Get
                Return Me.destinationAccountJoinField
            End Get
            Set
                Me.destinationAccountJoinField = value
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
        
        Public Property sourceAccountJoin() As AccountSearchBasic
            Get
                Return Me.sourceAccountJoinField
            End Get
            Set
                Me.sourceAccountJoinField = value
            End Set
        End Property
        
        Public Property subsidiaryJoin() As SubsidiarySearchBasic
            Get
                Return Me.subsidiaryJoinField
            End Get
            Set
                Me.subsidiaryJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement with this name writes each array item as its own customSearchJoin element
        ''' with no wrapping element, so an empty or Nothing array writes none. The getter returns
        ''' the stored array itself, not a copy, so changing its items changes this object.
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
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BillingScheduleSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Typed as BillingScheduleSearch, so only that criteria shape can be assigned.
        ''' </summary>
        Private criteriaField As BillingScheduleSearch
        
        Private columnsField As BillingScheduleSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As BillingScheduleSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As BillingScheduleSearchRow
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
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BillingScheduleSearch
        Inherits SearchRecord
        
        Private basicField As BillingScheduleSearchBasic
        
        Public Property basic() As BillingScheduleSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemRevisionSearchAdvanced
        Inherits SearchRecord
        
        Private criteriaField As ItemRevisionSearch
        
        Private columnsField As ItemRevisionSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As ItemRevisionSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As ItemRevisionSearchRow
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
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ItemRevisionSearch
        Inherits SearchRecord
        
        Private basicField As ItemRevisionSearchBasic
        
        ''' <summary>
        ''' Item and user joins use different basic types; the property name decides the element
        ''' name written for each.
        ''' </summary>
        Private itemJoinField As ItemSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As ItemRevisionSearchBasic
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
    End Class
    
    ''' <summary>
    ''' Declared in the common platform namespace, not the accounting lists one used by the classes
    ''' above, so its XML type name is qualified differently from the criteria class that holds it.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ItemRevisionSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' effectiveDate and obsoleteDate are both SearchDateField values; no code here relates the
        ''' two or checks their order.
        ''' </summary>
        Private effectiveDateField As SearchDateField
        
        ''' <summary>
        ''' Paired with externalIdString: one multi-select field and one string field. Nothing
        ''' prevents setting both, and each non-Nothing one is written.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' internalId is multi-select and internalIdNumber is long-valued; as with the external
        ''' pair, both may be set at once.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Multi-select filter on the item, separate from the itemJoin filter set in the criteria
        ''' class above.
        ''' </summary>
        Private itemField As SearchMultiSelectField
        
        ''' <summary>
        ''' String-typed filter; like every field here it stays Nothing, and is not written, until
        ''' assigned.
        ''' </summary>
        Private nameField As SearchStringField
        
        Private obsoleteDateField As SearchDateField
        
        Public Property effectiveDate() As SearchDateField
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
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
        
        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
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
        ''' Last field of the basic set; like the others it is a plain stored reference with no
        ''' validation.
        ''' </summary>
        Public Property obsoleteDate() As SearchDateField
            Get
                Return Me.obsoleteDateField
            End Get
            Set
                Me.obsoleteDateField = value
            End Set
        End Property
    End Class
    
End Namespace
