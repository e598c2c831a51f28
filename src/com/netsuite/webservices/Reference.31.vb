' Declares plain data classes that the XmlSerializer turns into search request elements for a SOAP
' web service. Each class only exposes public properties over private backing fields, with no
' logic, validation or defaults. The types nest in three layers. A …SearchAdvanced object carries
' a criteria object, a columns row object, and two saved-search identifiers written as XML
' attributes. Each criteria …Search object holds a …SearchBasic filter set plus an
' EmployeeSearchBasic under userJoin, and each …SearchBasic holds one typed search field per
' filterable property. Callers build the tree by setting only the filters they need, because a
' property left as Nothing is not written to the XML.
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
    ''' Filter set for inventory numbers, typed in the common platform namespace rather than the
    ''' accounting lists namespace used by the Advanced and criteria classes below.
    ''' DebuggerStepThrough makes the debugger step over its trivial accessors, and the designer
    ''' category keeps it opening in code view.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Every backing field starts as Nothing. The serializer writes an element only for fields
        ''' a caller has assigned, so an untouched field adds no criterion to the request.
        ''' </summary>
        Private expirationDateField As SearchDateField
        
        ''' <summary>
        ''' Typed as a multi-select field, while externalIdString below is a string field. A caller
        ''' can set either or both, and each is serialized as its own element.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' A long-valued field, unlike the multi-select internalId above. It supports numeric
        ''' comparison on the identifier instead of selection from a list.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private inventoryNumberField As SearchStringField
        
        ''' <summary>
        ''' A boolean search field. Leaving it Nothing differs from setting it, since only an
        ''' assigned field produces an element.
        ''' </summary>
        Private isOnHandField As SearchBooleanField
        
        Private itemField As SearchMultiSelectField
        
        Private locationField As SearchMultiSelectField
        
        Private memoField As SearchStringField
        
        ''' <summary>
        ''' The four quantity filters that follow are double-valued and independent of one another.
        ''' Setting one never constrains or fills in the others.
        ''' </summary>
        Private quantityAvailableField As SearchDoubleField
        
        Private quantityInTransitField As SearchDoubleField
        
        Private quantityOnHandField As SearchDoubleField
        
        Private quantityOnOrderField As SearchDoubleField
        
        ''' <summary>
        ''' Array of custom-field criteria. Nothing omits the list element entirely, whereas an
        ''' empty array still writes an empty wrapper element with no entries.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property expirationDate() As SearchDateField
            Get
                Return Me.expirationDateField
            End Get
            Set
                ' Stores the value without checks. Assigning Nothing later removes the expiration
                ' date criterion from the next serialization.
                Me.expirationDateField = value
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
                ' Replaces any earlier internalId filter outright. Nothing here merges with the
                ' previous value.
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
        Public Property inventoryNumber() As SearchStringField
            Get
                Return Me.inventoryNumberField
            End Get
            Set
                Me.inventoryNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isOnHand() As SearchBooleanField
            Get
                Return Me.isOnHandField
            End Get
            Set
                ' No default is applied, so a search built without this property carries no
                ' on-hand condition at all.
                Me.isOnHandField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                ' Like location below, this is a multi-select field, so one assignment can hold a
                ' selection of several items.
                Me.itemField = value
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
                ' The memo filter is a string field and is serialized independently of
                ' inventoryNumber, which shares the same field type.
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityAvailable() As SearchDoubleField
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityInTransit() As SearchDoubleField
            Get
                Return Me.quantityInTransitField
            End Get
            Set
                Me.quantityInTransitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnHand() As SearchDoubleField
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                ' As with the other quantity setters, the value is kept exactly as passed and no
                ' range is enforced.
                Me.quantityOnHandField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnOrder() As SearchDoubleField
            Get
                Return Me.quantityOnOrderField
            End Get
            Set
                Me.quantityOnOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' The XmlArrayItem attribute on this property names each entry customField, in the
                ' core namespace. The wrapping list element keeps this class's namespace.
                ' IsNullable false means a Nothing entry is never written as an xsi:nil element.
                Return Me.customFieldListField
            End Get
            Set
                ' Arrays are references, so after this assignment the caller and this object share
                ' one array. Edits to its entries show up in the next serialization.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PricingGroupSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Top layer of a pricing group search, holding a criteria tree, a row object for columns,
        ''' and two saved-search identifiers. The class enforces no rule about which of these may be
        ''' combined. Setting several of them simply writes them all.
        ''' </summary>
        Private criteriaField As PricingGroupSearch
        
        ''' <summary>
        ''' Typed as PricingGroupSearchRow, so only a row object built for pricing groups can be
        ''' attached here.
        ''' </summary>
        Private columnsField As PricingGroupSearchRow
        
        ''' <summary>
        ''' Serialized as an attribute of this object's element, through the XmlAttribute marker on
        ''' its property. A Nothing value leaves the attribute out.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As PricingGroupSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As PricingGroupSearchRow
            Get
                ' Returns whatever row object was last assigned, or Nothing if none was.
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
                ' The XmlAttribute marker makes this a string attribute rather than a child
                ' element. Moving the marker would change the XML shape the service receives.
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
                ' Kept separately from savedSearchId. Setting one never clears the other, so both
                ' attributes are written if both hold values.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PricingGroupSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria layer that pairs the pricing group's own filters with an EmployeeSearchBasic
        ''' under userJoin. When both are set, each becomes a separate child element of the criteria
        ''' element.
        ''' </summary>
        Private basicField As PricingGroupSearchBasic
        
        ''' <summary>
        ''' Each criteria class in this file uses the same EmployeeSearchBasic type for userJoin. A
        ''' filter object built for one of them fits any of the others.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As PricingGroupSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replaces the whole basic filter set in one step. Individual filters are changed
                ' on the PricingGroupSearchBasic object itself.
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
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class PricingGroupSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Pricing group filters, declared in alphabetical order. The serializer writes elements in
        ''' declaration order, so reordering these properties reorders the XML.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' A boolean filter on isInactive. Only an assigned field object produces a condition.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' A string search field for name. Any matching rules live in the SearchStringField object,
        ''' not in this class.
        ''' </summary>
        Private nameField As SearchStringField
        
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
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnitsTypeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Units type advanced search, with the same four-part shape as the pricing group version:
        ''' criteria, columns, and two identifier attributes.
        ''' </summary>
        Private criteriaField As UnitsTypeSearch
        
        ''' <summary>
        ''' Holds a UnitsTypeSearchRow. The serializer writes it as a columns element only when it
        ''' is not Nothing.
        ''' </summary>
        Private columnsField As UnitsTypeSearchRow
        
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' This string is not parsed or checked here. It passes unchanged into the attribute value.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As UnitsTypeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Attaches the criteria tree by reference. Later changes to that tree before
                ' serialization are included in the request.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As UnitsTypeSearchRow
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnitsTypeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for units types. Its basic filter type, UnitsTypeSearchBasic, differs from the
        ''' other criteria classes, while userJoin again uses EmployeeSearchBasic.
        ''' </summary>
        Private basicField As UnitsTypeSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As UnitsTypeSearchBasic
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
                ' Nothing removes the employee join element, leaving only the basic filters, if
                ' any.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class WinLossReasonSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced search wrapper for win/loss reasons. Its criteria and columns types are
        ''' specific to win/loss reasons, but its identifier attributes match the other wrappers.
        ''' </summary>
        Private criteriaField As WinLossReasonSearch
        
        Private columnsField As WinLossReasonSearchRow
        
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Written as the savedSearchScriptId attribute when set. It has no interaction with
        ''' savedSearchId inside this class.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As WinLossReasonSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As WinLossReasonSearchRow
            Get
                ' Returns the WinLossReasonSearchRow assigned earlier. No object is created on
                ' first read.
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class WinLossReasonSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Win/loss reason criteria. Either member may be left Nothing, and a criteria object with
        ''' both Nothing serializes as an empty element.
        ''' </summary>
        Private basicField As WinLossReasonSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As WinLossReasonSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Assigning a WinLossReasonSearchBasic here is the only way its filters reach the
                ' request.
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
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class WinLossReasonSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Win/loss reason filters. These six match the pricing group filter set in name, type and
        ''' order, so the two produce elements in the same sequence.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' A long-valued identifier filter. Its comparison semantics come from SearchLongField, not
        ''' from this class.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                ' Stored as passed. The multi-select value may hold several references, and all of
                ' them travel in one element.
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
                Return Me.isInactiveField
            End Get
            Set
                ' The boolean flag lives inside the SearchBooleanField object. Here only the
                ' object reference is stored.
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
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VendorCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Vendor category advanced search wrapper. Its namespace and attribute layout match the
        ''' other Advanced classes in this file.
        ''' </summary>
        Private criteriaField As VendorCategorySearch
        
        Private columnsField As VendorCategorySearchRow
        
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Both identifier attributes may be Nothing at once. The request then relies on criteria
        ''' and columns alone.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As VendorCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' No check ties this criteria to the columns row. A caller can set either one
                ' alone.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As VendorCategorySearchRow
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VendorCategorySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for vendor categories, combining VendorCategorySearchBasic filters with an
        ''' employee join.
        ''' </summary>
        Private basicField As VendorCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As VendorCategorySearchBasic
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
                ' Accepts any EmployeeSearchBasic. Setting it adds a userJoin child element next
                ' to basic.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VendorCategorySearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Vendor category filters. This set adds isTaxAgency between isInactive and name, keeping
        ''' the alphabetical declaration order that fixes the element order.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' A second boolean filter, independent of isInactive. Both may be set, each producing its
        ''' own element.
        ''' </summary>
        Private isTaxAgencyField As SearchBooleanField
        
        Private nameField As SearchStringField
        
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
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isTaxAgency() As SearchBooleanField
            Get
                Return Me.isTaxAgencyField
            End Get
            Set
                ' Stores the SearchBooleanField for isTaxAgency. Nothing drops that condition.
                Me.isTaxAgencyField = value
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
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TermSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Term advanced search wrapper, typed to TermSearch criteria and a TermSearchRow for
        ''' columns.
        ''' </summary>
        Private criteriaField As TermSearch
        
        Private columnsField As TermSearchRow
        
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Another attribute-mapped string. A value set here appears on the advanced search element
        ''' as savedSearchScriptId.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As TermSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As TermSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Accepts only a TermSearchRow, so rows from other record kinds cannot be attached
                ' by mistake.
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TermSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Term criteria. The basic member is typed TermSearchBasic, while the join again uses
        ''' EmployeeSearchBasic.
        ''' </summary>
        Private basicField As TermSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As TermSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replaces the basic filter object. The previous TermSearchBasic is no longer
                ' referenced by this criteria.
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
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SalesRoleSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Sales role advanced search wrapper. criteria and columns are typed to sales roles, and
        ''' the two identifiers become attributes.
        ''' </summary>
        Private criteriaField As SalesRoleSearch
        
        Private columnsField As SalesRoleSearchRow
        
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Serialized only when not Nothing. No length or format is imposed here.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As SalesRoleSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Attaches SalesRoleSearch criteria. Nothing leaves the wrapper without a criteria
                ' element.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As SalesRoleSearchRow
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SalesRoleSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Sales role criteria, holding SalesRoleSearchBasic filters and an EmployeeSearchBasic
        ''' join.
        ''' </summary>
        Private basicField As SalesRoleSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As SalesRoleSearchBasic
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
                ' The join is independent of basic. Setting only userJoin still yields a criteria
                ' element with a single child.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SalesRoleSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Sales role filters. description comes first because the declaration order is
        ''' alphabetical, so its element precedes externalId in the XML.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' The last string filter in this set. name is serialized after isInactive because it is
        ''' declared after it.
        ''' </summary>
        Private nameField As SearchStringField
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                ' Stores the description filter. A SearchStringField set here adds one element and
                ' changes no other filter.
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
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class PriceLevelSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Price level advanced search wrapper. Only the order of its class attributes differs from
        ''' the other wrappers, and that order does not change serialization.
        ''' </summary>
        Private criteriaField As PriceLevelSearch
        
        Private columnsField As PriceLevelSearchRow
        
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Mapped to an XML attribute of the same name by the marker on its property.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As PriceLevelSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As PriceLevelSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Holds a PriceLevelSearchRow for columns. Reading it before any assignment yields
                ' Nothing.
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PriceLevelSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Price level criteria. A PriceLevelSearchBasic goes under basic and an employee filter
        ''' set under userJoin.
        ''' </summary>
        Private basicField As PriceLevelSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As PriceLevelSearchBasic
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
                ' Stores the join filters as given. Nothing removes the userJoin element.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class PriceLevelSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Price level filters. discountPct is the only double-valued field in this set, and it is
        ''' declared first, so its element is written before externalId.
        ''' </summary>
        Private discountPctField As SearchDoubleField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' A boolean filter next to isInactive. Either, both or neither may be set.
        ''' </summary>
        Private isOnlineField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        '''<remarks/>
        Public Property discountPct() As SearchDoubleField
            Get
                Return Me.discountPctField
            End Get
            Set
                ' Stores the SearchDoubleField for discountPct without any range check, so any
                ' value the field object carries is sent as is.
                Me.discountPctField = value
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
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isOnline() As SearchBooleanField
            Get
                Return Me.isOnlineField
            End Get
            Set
                ' Assigning Nothing drops the isOnline condition, while isInactive keeps whatever
                ' it held.
                Me.isOnlineField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                ' The final element in this filter set. Because it is declared last, name is
                ' written after every other price level filter.
                Me.nameField = value
            End Set
        End Property
    End Class
    
End Namespace
