' Defines the XML-serializable request objects for several record searches. The SearchAdvanced
' classes pair a criteria object with a row object and two optional saved-search identifiers. Each
' Search class groups one basic filter set with joined filter sets, and each SearchBasic class
' holds one typed filter per searchable field. A caller fills this tree from the top down, from an
' advanced or plain search into its basic and join members, and the XML serializer walks the same
' tree into elements and attributes. Every member is a plain get/set pair over a private field
' with no defaults and no validation, so any member left Nothing is absent from the output.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class AccountingPeriodSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' The seventeen fields of this class each start as Nothing, and a criterion is written
        ''' only for the fields a caller assigns. Unlike the Note, GiftCertificate and Bin basic
        ''' classes below, this one has no customFieldList, so custom-field criteria cannot be
        ''' attached here.
        ''' </summary>
        Private allLockedField As SearchBooleanField
        
        Private allowNonGlChangesField As SearchBooleanField
        
        Private apLockedField As SearchBooleanField
        
        Private arLockedField As SearchBooleanField
        
        Private closedField As SearchBooleanField
        
        ''' <summary>
        ''' The three SearchDateField members (closedOnDate, endDate, startDate) are independent
        ''' objects. The code does not relate them, so a start criterion later than an end criterion
        ''' is passed through unchanged.
        ''' </summary>
        Private closedOnDateField As SearchDateField
        
        Private endDateField As SearchDateField
        
        ''' <summary>
        ''' internalIdField is a SearchMultiSelectField while internalIdNumberField is a
        ''' SearchLongField, so record identity can be filtered either as a selection of references
        ''' or as a numeric criterion. The code lets both be set at once and serializes each on its
        ''' own.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isAdjustField As SearchBooleanField
        
        Private isInactiveField As SearchBooleanField
        
        Private isQuarterField As SearchBooleanField
        
        Private isYearField As SearchBooleanField
        
        ''' <summary>
        ''' parentField uses the multi-select type too, so it carries a set of references rather
        ''' than text or a number.
        ''' </summary>
        Private parentField As SearchMultiSelectField
        
        Private payrollLockedField As SearchBooleanField
        
        ''' <summary>
        ''' periodNameField is the only string-typed criterion in this class; every other member is
        ''' a boolean, date, long or multi-select field.
        ''' </summary>
        Private periodNameField As SearchStringField
        
        Private startDateField As SearchDateField
        
        '''<remarks/>
        Public Property allLocked() As SearchBooleanField
            Get
                ' The getter hands back the stored reference itself, not a copy, so editing the
                ' returned object changes what this search will serialize.
                Return Me.allLockedField
            End Get
            Set
                ' The setter stores the value without checks. Assigning Nothing drops the
                ' criterion from the output. Assigning one SearchBooleanField instance to two
                ' properties makes both serialize from that single shared object, so an edit to it
                ' shows up in both places.
                Me.allLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allowNonGlChanges() As SearchBooleanField
            Get
                Return Me.allowNonGlChangesField
            End Get
            Set
                Me.allowNonGlChangesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property apLocked() As SearchBooleanField
            Get
                Return Me.apLockedField
            End Get
            Set
                Me.apLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property arLocked() As SearchBooleanField
            Get
                Return Me.arLockedField
            End Get
            Set
                Me.arLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property closed() As SearchBooleanField
            Get
                Return Me.closedField
            End Get
            Set
                Me.closedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property closedOnDate() As SearchDateField
            Get
                ' closedOnDate returns whatever SearchDateField was last assigned, or Nothing if
                ' none was. Callers that read it before setting must handle Nothing.
                Return Me.closedOnDateField
            End Get
            Set
                Me.closedOnDateField = value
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
        Public Property isAdjust() As SearchBooleanField
            Get
                ' isAdjust, isInactive, isQuarter and isYear are separate boolean criteria.
                ' Nothing here stops a caller from setting combinations that contradict each
                ' other; they are all sent as given.
                Return Me.isAdjustField
            End Get
            Set
                Me.isAdjustField = value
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
        Public Property isQuarter() As SearchBooleanField
            Get
                Return Me.isQuarterField
            End Get
            Set
                Me.isQuarterField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isYear() As SearchBooleanField
            Get
                Return Me.isYearField
            End Get
            Set
                Me.isYearField = value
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
        Public Property payrollLocked() As SearchBooleanField
            Get
                Return Me.payrollLockedField
            End Get
            Set
                ' payrollLocked sits beside allLocked, apLocked and arLocked as four independent
                ' boolean criteria. Setting allLocked does not touch the other three fields.
                Me.payrollLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property periodName() As SearchStringField
            Get
                Return Me.periodNameField
            End Get
            Set
                Me.periodNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As SearchDateField
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class NoteSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' NoteSearchBasic is also the type of ItemSearch.userNotesJoin, so a change to its members
        ''' changes what that item join can express as well.
        ''' </summary>
        Private authorField As SearchMultiSelectField
        
        ''' <summary>
        ''' directionField is a SearchBooleanField, so this criterion carries a yes/no value rather
        ''' than a selection or text.
        ''' </summary>
        Private directionField As SearchBooleanField
        
        ''' <summary>
        ''' externalIdField (multi-select) and externalIdStringField (string) give two differently
        ''' typed ways to filter on the same identifier. The same pairing appears with internalId
        ''' and internalIdNumber just below.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private noteField As SearchStringField
        
        ''' <summary>
        ''' noteDateField is the only date criterion in this class. Leaving it Nothing puts no date
        ''' condition into the request.
        ''' </summary>
        Private noteDateField As SearchDateField
        
        Private noteTypeField As SearchMultiSelectField
        
        Private titleField As SearchStringField
        
        ''' <summary>
        ''' This array backs customFieldList. The attribute on the property writes it as a
        ''' customFieldList wrapper element holding one customField element per entry, in the core
        ''' namespace rather than this type's common namespace.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property author() As SearchMultiSelectField
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property direction() As SearchBooleanField
            Get
                Return Me.directionField
            End Get
            Set
                Me.directionField = value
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
        Public Property note() As SearchStringField
            Get
                ' Getters here return stored references directly. Reading note on a fresh instance
                ' yields Nothing, not an empty SearchStringField.
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property noteDate() As SearchDateField
            Get
                Return Me.noteDateField
            End Get
            Set
                Me.noteDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property noteType() As SearchMultiSelectField
            Get
                Return Me.noteTypeField
            End Get
            Set
                Me.noteTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property title() As SearchStringField
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' The array is returned by reference, so writing into its slots after a get
                ' changes the custom criteria that will be serialized.
                Return Me.customFieldListField
            End Get
            Set
                ' Only the array reference is kept, and later changes to the caller's array are
                ' seen here. Nothing omits the wrapper element entirely, while an empty array
                ' still writes an empty customFieldList element. Because IsNullable is false,
                ' entries are not written as nil elements.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class GiftCertificateSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' criteriaField is the filter tree for the search: a GiftCertificateSearch with its basic
        ''' and join members.
        ''' </summary>
        Private criteriaField As GiftCertificateSearch
        
        ''' <summary>
        ''' columnsField holds the GiftCertificateSearchRow paired with these criteria. It is
        ''' independent of criteriaField and may be set or left Nothing separately.
        ''' </summary>
        Private columnsField As GiftCertificateSearchRow
        
        ''' <summary>
        ''' savedSearchIdField and savedSearchScriptIdField are plain strings written as XML
        ''' attributes on this element, not as child elements. The code allows both, either or
        ''' neither to be set.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As GiftCertificateSearch
            Get
                ' criteria returns the assigned GiftCertificateSearch itself, so edits made
                ' through the returned object reach the request.
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As GiftCertificateSearchRow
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
                ' When savedSearchIdField is Nothing the serializer leaves the savedSearchId
                ' attribute off the element.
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
                ' No check ties this value to savedSearchId. If both are set, both attributes are
                ' written as given.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class GiftCertificateSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' basicField holds the filters on gift certificate fields themselves, while userJoinField
        ''' filters through an EmployeeSearchBasic.
        ''' </summary>
        Private basicField As GiftCertificateSearchBasic
        
        ''' <summary>
        ''' userJoinField reuses EmployeeSearchBasic, the same type ItemSearch and BinSearch use for
        ''' their own userJoin members.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' customSearchJoinField is serialized by the XmlElement attribute on its property as
        ''' repeated sibling customSearchJoin elements with no wrapper. An array of three entries
        ''' yields three siblings, and Nothing or an empty array yields none.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As GiftCertificateSearchBasic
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' This stores only the array reference, so the caller and this object share the
                ' same array. The flattened form here differs from customFieldList, which gets a
                ' wrapper element.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class GiftCertificateSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' The three SearchDoubleField members (amountAvailableBilled, amountRemaining,
        ''' originalAmount) carry numeric criteria. The code does not relate them to each other.
        ''' </summary>
        Private amountAvailableBilledField As SearchDoubleField
        
        Private amountRemainingField As SearchDoubleField
        
        Private createdDateField As SearchDateField
        
        ''' <summary>
        ''' emailField is one of five SearchStringField members here, along with giftCertCode,
        ''' message, name and sender, each an independent text criterion.
        ''' </summary>
        Private emailField As SearchStringField
        
        Private expirationDateField As SearchDateField
        
        Private giftCertCodeField As SearchStringField
        
        ''' <summary>
        ''' incomeAccountField, itemField and liabilityAccountField are multi-select criteria that
        ''' carry sets of references.
        ''' </summary>
        Private incomeAccountField As SearchMultiSelectField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' This class calls its activity flag isActiveField, while AccountingPeriodSearchBasic uses
        ''' isInactive and BinSearchBasic uses inactive. Code that moves criteria between these
        ''' types has to map them by name, type by type.
        ''' </summary>
        Private isActiveField As SearchBooleanField
        
        Private itemField As SearchMultiSelectField
        
        Private liabilityAccountField As SearchMultiSelectField
        
        Private messageField As SearchStringField
        
        Private nameField As SearchStringField
        
        Private originalAmountField As SearchDoubleField
        
        Private purchaseDateField As SearchDateField
        
        Private senderField As SearchStringField
        
        ''' <summary>
        ''' Like NoteSearchBasic, this class ends with a customFieldList array written under a
        ''' wrapper element with customField entries in the core namespace.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property amountAvailableBilled() As SearchDoubleField
            Get
                ' Returns the assigned SearchDoubleField or Nothing. Nothing is ever created on
                ' first read.
                Return Me.amountAvailableBilledField
            End Get
            Set
                Me.amountAvailableBilledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amountRemaining() As SearchDoubleField
            Get
                Return Me.amountRemainingField
            End Get
            Set
                Me.amountRemainingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdDate() As SearchDateField
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property email() As SearchStringField
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expirationDate() As SearchDateField
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property giftCertCode() As SearchStringField
            Get
                Return Me.giftCertCodeField
            End Get
            Set
                Me.giftCertCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property incomeAccount() As SearchMultiSelectField
            Get
                Return Me.incomeAccountField
            End Get
            Set
                Me.incomeAccountField = value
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
        Public Property isActive() As SearchBooleanField
            Get
                Return Me.isActiveField
            End Get
            Set
                ' isActive stores exactly what it is given. Assigning Nothing after a value
                ' removes this criterion from the next serialization.
                Me.isActiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property liabilityAccount() As SearchMultiSelectField
            Get
                Return Me.liabilityAccountField
            End Get
            Set
                Me.liabilityAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property message() As SearchStringField
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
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
        Public Property originalAmount() As SearchDoubleField
            Get
                Return Me.originalAmountField
            End Get
            Set
                Me.originalAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property purchaseDate() As SearchDateField
            Get
                Return Me.purchaseDateField
            End Get
            Set
                Me.purchaseDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sender() As SearchStringField
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' The getter exposes the live array, not a copy.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class SubsidiarySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' SubsidiarySearchAdvanced has the same four members as GiftCertificateSearchAdvanced,
        ''' with SubsidiarySearch and SubsidiarySearchRow in place of the gift certificate types.
        ''' </summary>
        Private criteriaField As SubsidiarySearch
        
        Private columnsField As SubsidiarySearchRow
        
        ''' <summary>
        ''' As in the other advanced searches, this string is written as a savedSearchId attribute
        ''' and is omitted when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As SubsidiarySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' criteria accepts any SubsidiarySearch instance, including Nothing, without
                ' inspecting it.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As SubsidiarySearchRow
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class BinSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' BinSearchAdvanced points its criteria at BinSearch, which in turn holds a
        ''' BinSearchBasic. The filters defined further down are reached through that two-level
        ''' path.
        ''' </summary>
        Private criteriaField As BinSearch
        
        Private columnsField As BinSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As BinSearch
            Get
                ' The returned BinSearch is the stored instance, so its basic and join members can
                ' be filled in after it has been attached here.
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As BinSearchRow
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
                ' The value is kept verbatim. No trimming or format check happens before it
                ' becomes an attribute.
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class BinSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' basicField is a BinSearchBasic, the same type ItemSearch uses for binNumberJoin.
        ''' Changing BinSearchBasic therefore affects both bin searches and item searches.
        ''' </summary>
        Private basicField As BinSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' This array is written as flat customSearchJoin siblings with no wrapper element,
        ''' matching the other Search classes in this file.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As BinSearchBasic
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class BinSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' In BinSearchBasic, binNumberField is a SearchStringField and matches text.
        ''' ItemBinNumberSearchBasic declares binNumber as a SearchMultiSelectField instead, so
        ''' values for one cannot be assigned to the other.
        ''' </summary>
        Private binNumberField As SearchStringField
        
        ''' <summary>
        ''' inactiveField is the activity flag under this class's own name; see the naming note in
        ''' GiftCertificateSearchBasic.
        ''' </summary>
        Private inactiveField As SearchBooleanField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' locationField is a multi-select criterion, as it is in ItemBinNumberSearchBasic.
        ''' </summary>
        Private locationField As SearchMultiSelectField
        
        Private memoField As SearchStringField
        
        ''' <summary>
        ''' This is the custom-field criteria array, written under a customFieldList wrapper with
        ''' one customField element per entry.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property binNumber() As SearchStringField
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inactive() As SearchBooleanField
            Get
                Return Me.inactiveField
            End Get
            Set
                Me.inactiveField = value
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
        Public Property location() As SearchMultiSelectField
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As SearchStringField
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                ' Only the array reference is stored here. Reusing one array across two searches
                ' makes them share the same custom criteria.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class ItemSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' ItemSearchAdvanced follows the same criteria, columns and two-attribute layout as the
        ''' other advanced searches, over ItemSearch and ItemSearchRow.
        ''' </summary>
        Private criteriaField As ItemSearch
        
        Private columnsField As ItemSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ItemSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ItemSearchRow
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class ItemSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' basicField and the twenty join fields below are independent. An ItemSearch with basic,
        ''' vendorJoin and binNumberJoin set, and the other eighteen joins left Nothing, serializes
        ''' three child elements plus any customSearchJoin entries.
        ''' </summary>
        Private basicField As ItemSearchBasic
        
        ''' <summary>
        ''' binNumberJoinField filters through BinSearchBasic, while binOnHandJoinField filters
        ''' through ItemBinNumberSearchBasic. The two joins use different criterion types for
        ''' binNumber.
        ''' </summary>
        Private binNumberJoinField As BinSearchBasic
        
        Private binOnHandJoinField As ItemBinNumberSearchBasic
        
        ''' <summary>
        ''' correlatedItemJoin, memberItemJoin and parentJoin all reuse ItemSearchBasic, the same
        ''' type as basic. They are told apart only by the element name each property writes, so
        ''' assigning a criteria object to the wrong one silently filters a different relation.
        ''' </summary>
        Private correlatedItemJoinField As ItemSearchBasic
        
        ''' <summary>
        ''' effectiveRevisionJoinField and obsoleteRevisionJoinField share ItemRevisionSearchBasic.
        ''' The same rule applies: the property chosen, not the object's type, decides which join is
        ''' sent.
        ''' </summary>
        Private effectiveRevisionJoinField As ItemRevisionSearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        Private inventoryDetailJoinField As InventoryDetailSearchBasic
        
        ''' <summary>
        ''' inventoryLocationJoin and preferredLocationJoin both take LocationSearchBasic. Assigning
        ''' one instance to both makes the two joins serialize identical criteria from a single
        ''' shared object.
        ''' </summary>
        Private inventoryLocationJoinField As LocationSearchBasic
        
        Private inventoryNumberJoinField As InventoryNumberSearchBasic
        
        Private inventoryNumberBinOnHandJoinField As InventoryNumberBinSearchBasic
        
        Private memberItemJoinField As ItemSearchBasic
        
        Private obsoleteRevisionJoinField As ItemRevisionSearchBasic
        
        Private parentJoinField As ItemSearchBasic
        
        Private preferredLocationJoinField As LocationSearchBasic
        
        ''' <summary>
        ''' preferredVendorJoin and vendorJoin share VendorSearchBasic, so the same caution about
        ''' choosing the right property and sharing instances applies.
        ''' </summary>
        Private preferredVendorJoinField As VendorSearchBasic
        
        Private pricingJoinField As PricingSearchBasic
        
        Private shopperJoinField As CustomerSearchBasic
        
        Private transactionJoinField As TransactionSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' userNotesJoinField uses NoteSearchBasic, declared earlier in this file, so note criteria
        ''' built for that class can be attached here unchanged.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic
        
        Private vendorJoinField As VendorSearchBasic
        
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As ItemSearchBasic
            Get
                ' Returns the stored ItemSearchBasic or Nothing. With basic left Nothing, only the
                ' assigned joins constrain the item search.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property binNumberJoin() As BinSearchBasic
            Get
                Return Me.binNumberJoinField
            End Get
            Set
                Me.binNumberJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property binOnHandJoin() As ItemBinNumberSearchBasic
            Get
                Return Me.binOnHandJoinField
            End Get
            Set
                Me.binOnHandJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property correlatedItemJoin() As ItemSearchBasic
            Get
                Return Me.correlatedItemJoinField
            End Get
            Set
                Me.correlatedItemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property effectiveRevisionJoin() As ItemRevisionSearchBasic
            Get
                Return Me.effectiveRevisionJoinField
            End Get
            Set
                Me.effectiveRevisionJoinField = value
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
        Public Property inventoryDetailJoin() As InventoryDetailSearchBasic
            Get
                Return Me.inventoryDetailJoinField
            End Get
            Set
                Me.inventoryDetailJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryLocationJoin() As LocationSearchBasic
            Get
                Return Me.inventoryLocationJoinField
            End Get
            Set
                Me.inventoryLocationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryNumberJoin() As InventoryNumberSearchBasic
            Get
                Return Me.inventoryNumberJoinField
            End Get
            Set
                Me.inventoryNumberJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryNumberBinOnHandJoin() As InventoryNumberBinSearchBasic
            Get
                Return Me.inventoryNumberBinOnHandJoinField
            End Get
            Set
                Me.inventoryNumberBinOnHandJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memberItemJoin() As ItemSearchBasic
            Get
                Return Me.memberItemJoinField
            End Get
            Set
                Me.memberItemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property obsoleteRevisionJoin() As ItemRevisionSearchBasic
            Get
                Return Me.obsoleteRevisionJoinField
            End Get
            Set
                Me.obsoleteRevisionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parentJoin() As ItemSearchBasic
            Get
                Return Me.parentJoinField
            End Get
            Set
                ' parentJoin takes the same type as basic. Passing the object meant for basic here
                ' moves those criteria onto the parent relation.
                Me.parentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property preferredLocationJoin() As LocationSearchBasic
            Get
                Return Me.preferredLocationJoinField
            End Get
            Set
                Me.preferredLocationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property preferredVendorJoin() As VendorSearchBasic
            Get
                Return Me.preferredVendorJoinField
            End Get
            Set
                Me.preferredVendorJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pricingJoin() As PricingSearchBasic
            Get
                Return Me.pricingJoinField
            End Get
            Set
                Me.pricingJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopperJoin() As CustomerSearchBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                Me.shopperJoinField = value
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
        Public Property vendorJoin() As VendorSearchBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' The array returned here is the same one that will be serialized, so adding joins
                ' means building and assigning a larger array; the getter gives no append
                ' operation.
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class ItemBinNumberSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' ItemBinNumberSearchBasic is used only by ItemSearch.binOnHandJoin in this file. It has
        ''' four members and no customFieldList.
        ''' </summary>
        Private binNumberField As SearchMultiSelectField
        
        Private locationField As SearchMultiSelectField
        
        ''' <summary>
        ''' quantityAvailableField and quantityOnHandField are numeric SearchDoubleField criteria.
        ''' Nothing in this class relates one to the other.
        ''' </summary>
        Private quantityAvailableField As SearchDoubleField
        
        Private quantityOnHandField As SearchDoubleField
        
        '''<remarks/>
        Public Property binNumber() As SearchMultiSelectField
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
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
        Public Property quantityAvailable() As SearchDoubleField
            Get
                ' quantityAvailable returns the stored criterion by reference, like every accessor
                ' in this file.
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnHand() As SearchDoubleField
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                ' The setter stores the value unchanged, so Nothing clears this criterion and any
                ' other value is sent exactly as assigned.
                Me.quantityOnHandField = value
            End Set
        End Property
    End Class
End Namespace
