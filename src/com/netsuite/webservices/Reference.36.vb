Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Describes one search: criteria selects rows, columns picks the returned fields, and the two
    ''' attributes point at a stored search. Nothing here validates or defaults, so every member
    ''' starts as Nothing, and XmlSerializer leaves a Nothing member out of the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class ItemSupplyPlanSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the criteria object by reference. If one ItemSupplyPlanSearch is assigned to two
        ''' wrappers, they share it, so a condition added through either wrapper appears in both
        ''' messages.
        ''' </summary>
        Private criteriaField As ItemSupplyPlanSearch
        
        ''' <summary>
        ''' Holds the column selection. Neither criteria nor columns reads or checks the other, so a
        ''' wrapper can carry columns with no criteria, or criteria with no columns.
        ''' </summary>
        Private columnsField As ItemSupplyPlanSearchRow
        
        ''' <summary>
        ''' Backing store for the savedSearchId attribute. Only the savedSearchId property reads or
        ''' writes it.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Backing store for the savedSearchScriptId attribute. It is a field of its own, so the
        ''' two attributes can be set, sent or left out separately.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' Each property name is also its XML element name, so renaming a property changes the wire
        ''' name unless an XmlElement name is added.
        ''' </summary>
        Public Property criteria() As ItemSupplyPlanSearch
            Get
                ' Returns the stored reference and creates nothing. A new wrapper therefore yields
                ' Nothing, and a caller must assign an ItemSupplyPlanSearch before filling in
                ' basic or any join.
                Return Me.criteriaField
            End Get
            Set
                ' Assigns with no check. A second assignment replaces the first object whole
                ' instead of merging their conditions, and assigning Nothing drops the criteria
                ' element from the next message.
                Me.criteriaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is declared after criteria, and properties serialize in declaration order, so the
        ''' columns element is written after the criteria element.
        ''' </summary>
        Public Property columns() As ItemSupplyPlanSearchRow
            Get
                ' Returns Nothing on a new wrapper. The column choice must be built as an
                ' ItemSupplyPlanSearchRow and assigned before it can be filled in.
                Return Me.columnsField
            End Get
            Set
                ' Replaces any earlier column set outright. Assigning Nothing leaves the columns
                ' element out.
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is written as an attribute on the enclosing element, not as a child element.
        ''' Nothing omits the attribute, but an empty string still writes it with an empty value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' Returns the string exactly as stored. No part of this class trims or checks the
                ' format, so the text that was set is the text written.
                Return Me.savedSearchIdField
            End Get
            Set
                ' Only the last value is kept. For example, setting "" and then Nothing leaves the
                ' attribute out, while setting Nothing and then "" writes it with an empty value.
                Me.savedSearchIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is kept apart from savedSearchId. Setting one never fills or clears the other, and
        ''' both attributes are sent if both are non-Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                ' Returns the stored script id unchanged. It is Nothing on a new wrapper.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                ' Stored without looking at savedSearchId. A caller that wants only one of the two
                ' attributes must leave the other Nothing.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Joins are separate members typed by the joined record's criteria. A join that is left
    ''' Nothing adds no condition to the message.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemSupplyPlanSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Conditions on the supply-plan record itself. The joined item, location and employee
        ''' records get their conditions in the fields below.
        ''' </summary>
        Private basicField As ItemSupplyPlanSearchBasic
        
        ''' <summary>
        ''' Conditions on the joined item record. They are typed ItemSearchBasic, so item fields are
        ''' set here and not in basic.
        ''' </summary>
        Private itemJoinField As ItemSearchBasic
        
        ''' <summary>
        ''' Conditions on the joined location record, given as a LocationSearchBasic.
        ''' </summary>
        Private locationJoinField As LocationSearchBasic
        
        ''' <summary>
        ''' Conditions on the joined employee record. The element is named after the property,
        ''' userJoin, and not after the EmployeeSearchBasic type.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Starts as Nothing, not as an empty array. Code that adds a custom join must first create
        ''' or resize the array.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        ''' <summary>
        ''' If basic is set but every field inside it is Nothing, an empty basic element is still
        ''' sent. Leaving basic as Nothing omits the element entirely.
        ''' </summary>
        Public Property basic() As ItemSupplyPlanSearchBasic
            Get
                ' Returns Nothing until a value is assigned, so an ItemSupplyPlanSearchBasic must
                ' be created before any of its fields can be set.
                Return Me.basicField
            End Get
            Set
                ' Replaces the whole basic object. Conditions set on the previous object are no
                ' longer sent.
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared between basic and locationJoin, and written in that position.
        ''' </summary>
        Public Property itemJoin() As ItemSearchBasic
            Get
                ' Returns the stored ItemSearchBasic reference, or Nothing when no item join was
                ' set.
                Return Me.itemJoinField
            End Get
            Set
                ' Assigning Nothing removes the item join. Assigning another object replaces it
                ' entirely.
                Me.itemJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Location join conditions are written after itemJoin and before userJoin.
        ''' </summary>
        Public Property locationJoin() As LocationSearchBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                ' Stored without a check. Nothing clears the location join.
                Me.locationJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' userJoin is the last single join declared here, so any customSearchJoin elements come
        ''' after it in the output.
        ''' </summary>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Replaces the employee join criteria. Nothing removes them from the message.
                Me.userJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry becomes a sibling customSearchJoin element with no wrapping array
        ''' element. Nothing or a zero-length array writes no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' The getter returns the stored array itself, not a copy. Changing its entries
                ' changes what this search sends.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Keeps the caller's array itself. If the caller changes entries of that array
                ' later, the changed entries are what gets sent.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same four members as ItemSupplyPlanSearchAdvanced in the same demand-planning
    ''' namespace. Because criteria and columns are typed to the demand-plan classes, a supply-plan
    ''' criteria object is not accepted here.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemDemandPlanSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Demand-plan criteria, held by reference. Two wrappers given the same object share its
        ''' conditions.
        ''' </summary>
        Private criteriaField As ItemDemandPlanSearch
        
        ''' <summary>
        ''' Demand-plan column selection. It is Nothing until assigned.
        ''' </summary>
        Private columnsField As ItemDemandPlanSearchRow
        
        ''' <summary>
        ''' Backing store for the savedSearchId attribute. Only its property touches it.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' Returns Nothing until an ItemDemandPlanSearch is assigned, so check for Nothing or
        ''' assign before reading nested members.
        ''' </summary>
        Public Property criteria() As ItemDemandPlanSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Replacing criteria drops every condition on the previous object from the next
                ' message.
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As ItemDemandPlanSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Replaces the column set. Nothing omits the columns element.
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the wrapper's own element. Nothing omits it.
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
        ''' Independent of savedSearchId, so both attributes can be sent together.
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
    ''' Has the same members as ItemSupplyPlanSearch plus lastAlternateSourceItemJoin. That extra
    ''' join sits between itemJoin and locationJoin, both in declaration order and in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemDemandPlanSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Conditions on the demand-plan record itself.
        ''' </summary>
        Private basicField As ItemDemandPlanSearchBasic
        
        ''' <summary>
        ''' The first of the two item joins. It is declared before lastAlternateSourceItemJoin, so
        ''' its element is written first.
        ''' </summary>
        Private itemJoinField As ItemSearchBasic
        
        ''' <summary>
        ''' This has the same type as itemJoin. Only the element name tells the two joins apart, so
        ''' the two property names must stay distinct.
        ''' </summary>
        Private lastAlternateSourceItemJoinField As ItemSearchBasic
        
        ''' <summary>
        ''' Location join conditions, written after both item joins.
        ''' </summary>
        Private locationJoinField As LocationSearchBasic
        
        ''' <summary>
        ''' Employee join conditions, sent under the element name userJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Nothing until an array is assigned. Its entries are written after userJoin.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As ItemDemandPlanSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replaces the basic object as a whole, so earlier conditions on the old object
                ' are not carried over.
                Me.basicField = value
            End Set
        End Property
        
        Public Property itemJoin() As ItemSearchBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                ' Assigning Nothing here drops only itemJoin. lastAlternateSourceItemJoin keeps
                ' its value.
                Me.itemJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this does not affect itemJoin. Conditions placed here and in itemJoin are
        ''' serialized independently.
        ''' </summary>
        Public Property lastAlternateSourceItemJoin() As ItemSearchBasic
            Get
                Return Me.lastAlternateSourceItemJoinField
            End Get
            Set
                ' If the same ItemSearchBasic instance is assigned to both item joins, they share
                ' it, and its conditions are sent under both element names.
                Me.lastAlternateSourceItemJoinField = value
            End Set
        End Property
        
        Public Property locationJoin() As LocationSearchBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                ' Nothing removes the location join. Other joins are not affected.
                Me.locationJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Replaces the employee join criteria with the given object, or clears them with
                ' Nothing.
                Me.userJoinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the stored array itself, as in ItemSupplyPlanSearch. Changing its
                ' entries changes the message.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Keeps the array reference that was passed in. Later changes the caller makes to
                ' that array carry through.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Folder search wrapper in the filecabinet namespace. Its criteria and columns take the folder
    ''' types, and its two attributes work as in the other wrappers.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_1.documents.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FolderSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Folder criteria. Nothing until assigned.
        ''' </summary>
        Private criteriaField As FolderSearch
        
        ''' <summary>
        ''' Folder column selection. Nothing until assigned.
        ''' </summary>
        Private columnsField As FolderSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As FolderSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Assigning replaces the whole FolderSearch. Nothing omits the criteria element.
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As FolderSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Replaces the column set. Nothing omits it.
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute. Nothing omits it, and no format check is made.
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
        ''' Kept apart from savedSearchId. Setting one leaves the other unchanged.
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
    ''' Folder criteria in the filecabinet namespace. Its basic member is a FolderSearchBasic, which
    ''' is declared in the common platform namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_1.documents.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FolderSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' This criteria class has no customSearchJoin member, unlike the plan and billing account
        ''' searches. Only basic, fileJoin and userJoin can carry conditions.
        ''' </summary>
        Private basicField As FolderSearchBasic
        
        ''' <summary>
        ''' Conditions on the joined file record, given as a FileSearchBasic. It is written after
        ''' basic.
        ''' </summary>
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' Employee join conditions under userJoin. They are written last, after fileJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As FolderSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replacing basic discards the conditions set on the previous FolderSearchBasic.
                Me.basicField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                ' Nothing removes the file join. Another object replaces it entirely.
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Nothing removes the employee join.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the folder classes around it, this type is in the common platform namespace. Its
    ''' child elements are written under that namespace, so moving it to the filecabinet URN would
    ''' change the namespace of every field.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FolderSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Properties are serialized in declaration order. Reordering them changes the element
        ''' order in the output, and a schema sequence may reject that.
        ''' </summary>
        Private classField As SearchMultiSelectField
        
        ''' <summary>
        ''' department is one of ten SearchMultiSelectField criteria here, along with class,
        ''' externalId, group, internalId, location, owner, parent, predecessor and subsidiary.
        ''' </summary>
        Private departmentField As SearchMultiSelectField
        
        ''' <summary>
        ''' description is one of the three string criteria in this class. The other two are
        ''' externalIdString and name.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' externalId and externalIdString are separate criteria with different field types.
        ''' Setting one leaves the other Nothing.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' The string form of the external id. It is sent whenever it is set, whether or not
        ''' externalId is also set.
        ''' </summary>
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Multi-select criterion, like department.
        ''' </summary>
        Private groupField As SearchMultiSelectField
        
        ''' <summary>
        ''' internalId (multi-select) and internalIdNumber (long) are likewise independent criteria.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' The long form of the internal id. It is sent whenever it is set, whether or not the
        ''' multi-select internalId is also set.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' isInactive is one of the three boolean criteria here, with isTopLevel and private.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private isTopLevelField As SearchBooleanField
        
        ''' <summary>
        ''' The only date criterion in this class.
        ''' </summary>
        Private lastModifiedDateField As SearchDateField
        
        Private locationField As SearchMultiSelectField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' numFiles is a long criterion, like size and internalIdNumber.
        ''' </summary>
        Private numFilesField As SearchLongField
        
        Private ownerField As SearchMultiSelectField
        
        ''' <summary>
        ''' parent and isTopLevel are separate members. Setting both sends both conditions, and
        ''' neither is derived from the other.
        ''' </summary>
        Private parentField As SearchMultiSelectField
        
        Private predecessorField As SearchMultiSelectField
        
        ''' <summary>
        ''' The field name privateField needs no brackets. Only the property name clashes with the
        ''' keyword.
        ''' </summary>
        Private privateField As SearchBooleanField
        
        Private sizeField As SearchLongField
        
        ''' <summary>
        ''' Declared last among the fields. Its property is also declared last, so subsidiary is the
        ''' final child element written.
        ''' </summary>
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Brackets are needed because Class is a Visual Basic keyword. The serialized element name
        ''' is still "class".
        ''' </summary>
        Public Property [class]() As SearchMultiSelectField
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared second, so department is written right after class.
        ''' </summary>
        Public Property department() As SearchMultiSelectField
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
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
        
        ''' <summary>
        ''' Setting this leaves externalIdString as it was.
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
        
        Public Property group() As SearchMultiSelectField
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this leaves internalIdNumber as it was.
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
        
        ''' <summary>
        ''' The property order puts isTopLevel after isInactive and before lastModifiedDate.
        ''' </summary>
        Public Property isTopLevel() As SearchBooleanField
            Get
                Return Me.isTopLevelField
            End Get
            Set
                Me.isTopLevelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the date condition, or Nothing when none is set.
        ''' </summary>
        Public Property lastModifiedDate() As SearchDateField
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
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
        
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the long condition on numFiles, or Nothing.
        ''' </summary>
        Public Property numFiles() As SearchLongField
            Get
                Return Me.numFilesField
            End Get
            Set
                Me.numFilesField = value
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
        
        ''' <summary>
        ''' Multi-select condition on parent. Nothing omits the element.
        ''' </summary>
        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        Public Property predecessor() As SearchMultiSelectField
            Get
                Return Me.predecessorField
            End Get
            Set
                Me.predecessorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets are needed because Private is a Visual Basic keyword. The element is still
        ''' written as "private".
        ''' </summary>
        Public Property [private]() As SearchBooleanField
            Get
                ' Returns the stored condition, or Nothing. Nothing leaves the private element
                ' out.
                Return Me.privateField
            End Get
            Set
                Me.privateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a long-valued criterion, as are numFiles and internalIdNumber.
        ''' </summary>
        Public Property size() As SearchLongField
            Get
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
            End Set
        End Property
        
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                ' Replaces the subsidiary condition. Nothing omits it.
                Me.subsidiaryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' File search wrapper in the filecabinet namespace. It has the same four members as the folder
    ''' wrapper, typed to FileSearch and FileSearchRow.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_1.documents.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FileSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' File criteria. Nothing until assigned.
        ''' </summary>
        Private criteriaField As FileSearch
        
        ''' <summary>
        ''' File column selection. Nothing until assigned.
        ''' </summary>
        Private columnsField As FileSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As FileSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Replaces the whole FileSearch. Nothing omits the criteria element.
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As FileSearchRow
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
                ' Stored as given. The last assignment wins.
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
    ''' File criteria offer basic, shopperJoin and userJoin only. There is no customSearchJoin
    ''' member to fill.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_1.documents.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FileSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Conditions on the file record itself, given as a FileSearchBasic.
        ''' </summary>
        Private basicField As FileSearchBasic
        
        ''' <summary>
        ''' Customer-typed join conditions. The element is written between basic and userJoin.
        ''' </summary>
        Private shopperJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' Employee join conditions, written after shopperJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As FileSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replaces the basic object. Nothing omits it.
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This join takes CustomerSearchBasic criteria, and the element name shopperJoin
        ''' identifies it on the wire.
        ''' </summary>
        Public Property shopperJoin() As CustomerSearchBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                Me.shopperJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Nothing removes the employee join.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This has the same shape as the other Advanced wrappers. Only the criteria and columns types
    ''' differ, so the wrappers cannot be swapped for one another.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Public Class BillingAccountSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Billing account criteria, held by reference.
        ''' </summary>
        Private criteriaField As BillingAccountSearch
        
        ''' <summary>
        ''' Billing account column selection.
        ''' </summary>
        Private columnsField As BillingAccountSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As BillingAccountSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Replaces the criteria. Nothing omits them.
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As BillingAccountSearchRow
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
                ' Stored as given. No link to savedSearchScriptId.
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
    ''' Billing account criteria in the relationships namespace. The basic conditions are written
    ''' first, then any custom joins.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BillingAccountSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Billing account criteria are limited to basic and customSearchJoin. No record joins are
        ''' declared here.
        ''' </summary>
        Private basicField As BillingAccountSearchBasic
        
        ''' <summary>
        ''' Unwrapped array of custom joins. It is Nothing until assigned.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As BillingAccountSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replaces the basic object. Nothing omits the basic element.
                Me.basicField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the stored array itself, not a copy.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Keeps the caller's array reference. Later edits to that array by the caller
                ' change the message.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This has the same shape as BillingAccountSearch: basic conditions plus any number of custom
    ''' search joins.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OriginatingLeadSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Conditions on the originating lead record, given as an OriginatingLeadSearchBasic.
        ''' </summary>
        Private basicField As OriginatingLeadSearchBasic
        
        ''' <summary>
        ''' Nothing until an array is assigned. Zero entries write nothing.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As OriginatingLeadSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replaces the basic object as a whole.
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated customSearchJoin elements are written one per array entry, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the array reference without copying or checking its entries.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Job type search wrapper in the relationships namespace. It has the same four members, typed
    ''' to JobTypeSearch and JobTypeSearchRow.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class JobTypeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Job type criteria. Nothing until assigned.
        ''' </summary>
        Private criteriaField As JobTypeSearch
        
        Private columnsField As JobTypeSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As JobTypeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Replaces the criteria. Nothing omits them.
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As JobTypeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Replaces the columns. Nothing omits them.
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute. Nothing omits it.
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
    ''' Job type criteria combine basic conditions with an employee join only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class JobTypeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic conditions, written before userJoin.
        ''' </summary>
        Private basicField As JobTypeSearchBasic
        
        ''' <summary>
        ''' Employee join conditions, written after basic.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As JobTypeSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replaces the basic object. Nothing omits it.
                Me.basicField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Nothing removes the employee join.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Like FolderSearchBasic, this is in the common platform namespace rather than the
    ''' relationships namespace of JobTypeSearch.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class JobTypeSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Multi-select external id criterion. It is written first, by declaration order.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' String form of the external id. It is independent of externalId.
        ''' </summary>
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Multi-select internal id criterion.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Long form of the internal id. It is the only long criterion here.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' The only boolean criterion in this class.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' name and externalIdString are the two string criteria here.
        ''' </summary>
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' parent is a multi-select criterion, so a single condition can hold several values.
        ''' </summary>
        Private parentField As SearchMultiSelectField
        
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                ' Replaces the condition. Nothing omits it.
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
                ' Setting internalId leaves internalIdNumber unchanged.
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
                ' Nothing omits the isInactive element.
                Me.isInactiveField = value
            End Set
        End Property
        
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                ' Replaces the name condition. Nothing omits it.
                Me.nameField = value
            End Set
        End Property
        
        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                ' Declared last, so parent is the final child element written.
                Me.parentField = value
            End Set
        End Property
    End Class
    
End Namespace
