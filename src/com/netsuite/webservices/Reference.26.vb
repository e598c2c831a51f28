' Defines data-holder classes that XmlSerializer maps to and from the web service's SOAP XML. The
' classes cover search result rows that pair a basic column set with optional joined-record column
' sets, results of asynchronous list jobs, write-response lists, attach and detach reference
' payloads, and a server-time result. Each class only stores values in private backing fields
' behind public read/write properties, with no checks or logic. The serializer fills the
' properties when it reads a response, and the caller fills them before a request is written.
' XmlType namespaces place each type in its schema namespace, and XmlInclude on the two abstract
' reference bases lets the serializer handle their subclasses.
Option Strict Off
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomListSearchRow
        Inherits com.netsuite.webservices.SearchRow
        
        ''' <summary>
        ''' Columns of the custom list row itself. It stays Nothing when the response has no basic
        ''' element, and XmlSerializer writes no element for it while it is Nothing.
        ''' </summary>
        Private basicField As CustomListSearchRowBasic
        
        ''' <summary>
        ''' Columns taken from a joined employee record. The XML element name is taken from the
        ''' property name userJoin, so renaming the property changes the XML that is sent and
        ''' expected.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As CustomListSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Stores the given reference as it is, without copying or checking it. Assigning
                ' Nothing clears the join, and the element is then left out of the output.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchRow
        Inherits com.netsuite.webservices.SearchRow
        
        ''' <summary>
        ''' Holds the custom record's own columns. Each join field below is independent of it, so
        ''' any combination of them may be Nothing in a given row.
        ''' </summary>
        Private basicField As CustomRecordSearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        ''' <summary>
        ''' Joined message columns, read from and written to a messagesJoin element.
        ''' </summary>
        Private messagesJoinField As MessageSearchRowBasic
        
        ''' <summary>
        ''' Has the same type as userJoin. The only thing that tells the two joins apart in XML is
        ''' the element name, ownerJoin or userJoin, so code must read the property that matches the
        ''' join it asked for.
        ''' </summary>
        Private ownerJoinField As EmployeeSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Joined note columns, typed NoteSearchRowBasic and carried in a userNotesJoin element.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' An array of custom joins. It is Nothing until something assigns it, because no
        ''' constructor creates it, so callers must check for Nothing before looping over it.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As CustomRecordSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ownerJoin() As EmployeeSearchRowBasic
            Get
                Return Me.ownerJoinField
            End Get
            Set
                Me.ownerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the stored array itself, not a copy. Changing its elements through the
                ' returned reference changes this row's state.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:supplychain_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingOperationTaskSearchRow
        Inherits com.netsuite.webservices.SearchRow
        
        ''' <summary>
        ''' Holds the operation task's own columns. Its type is
        ''' ManufacturingOperationTaskSearchRowBasic.
        ''' </summary>
        Private basicField As ManufacturingOperationTaskSearchRowBasic
        
        ''' <summary>
        ''' Uses the same type as basic, so code that reads basic's members can also read these. In
        ''' the XML, only the element name predecessorJoin separates this join from basic.
        ''' </summary>
        Private predecessorJoinField As ManufacturingOperationTaskSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' The work-order join is typed TransactionSearchRowBasic. Its columns therefore come
        ''' through the transaction row type, not a type specific to work orders.
        ''' </summary>
        Private workOrderJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' Repeated custom joins, serialized in the same flat, unwrapped way as the other
        ''' customSearchJoin arrays here.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ManufacturingOperationTaskSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property predecessorJoin() As ManufacturingOperationTaskSearchRowBasic
            Get
                Return Me.predecessorJoinField
            End Get
            Set
                Me.predecessorJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property workOrderJoin() As TransactionSearchRowBasic
            Get
                Return Me.workOrderJoinField
            End Get
            Set
                Me.workOrderJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replaces the whole array reference. Assigning Nothing means no customSearchJoin
                ' elements are written.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:supplychain_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingRoutingSearchRow
        Inherits com.netsuite.webservices.SearchRow
        
        ''' <summary>
        ''' Holds the routing's own columns. The class's XmlType namespace is the supply-chain lists
        ''' namespace, not the customization namespace used by the first two row classes.
        ''' </summary>
        Private basicField As ManufacturingRoutingSearchRowBasic
        
        ''' <summary>
        ''' Joined item columns, typed ItemSearchRowBasic. ManufacturingCostTemplateSearchRow uses
        ''' the same type for its itemJoin.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        Private locationJoinField As LocationSearchRowBasic
        
        ''' <summary>
        ''' Joined columns, typed with the same basic type that ManufacturingCostTemplateSearchRow
        ''' uses for its own columns.
        ''' </summary>
        Private manufacturingCostTemplateJoinField As ManufacturingCostTemplateSearchRowBasic
        
        ''' <summary>
        ''' Declared as EntityGroupSearchRowBasic. Code that reads this join must use that type's
        ''' members.
        ''' </summary>
        Private manufacturingWorkCenterJoinField As EntityGroupSearchRowBasic
        
        ''' <summary>
        ''' Joined employee columns in a userJoin element. Every search row class in this file
        ''' except PayrollItemSearchRow declares this join.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ManufacturingRoutingSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Plain assignment. A routing row can be built by hand, for example in a test,
                ' without setting any join.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemJoin() As ItemSearchRowBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationJoin() As LocationSearchRowBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property manufacturingCostTemplateJoin() As ManufacturingCostTemplateSearchRowBasic
            Get
                Return Me.manufacturingCostTemplateJoinField
            End Get
            Set
                Me.manufacturingCostTemplateJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property manufacturingWorkCenterJoin() As EntityGroupSearchRowBasic
            Get
                Return Me.manufacturingWorkCenterJoinField
            End Get
            Set
                Me.manufacturingWorkCenterJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:supplychain_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearchRow
        Inherits com.netsuite.webservices.SearchRow
        
        ''' <summary>
        ''' Holds the cost template's own columns. Its three join members are each optional.
        ''' </summary>
        Private basicField As ManufacturingCostTemplateSearchRowBasic
        
        ''' <summary>
        ''' Joined item columns. This is the same type and element name as itemJoin on
        ''' ManufacturingRoutingSearchRow.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Repeated customSearchJoin elements. The array stays Nothing unless it is assigned or
        ''' filled from XML.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ManufacturingCostTemplateSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemJoin() As ItemSearchRowBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.lists.webservices.netsuite.com")>  _
    Public Class PayrollItemSearchRow
        Inherits com.netsuite.webservices.SearchRow
        
        ''' <summary>
        ''' Holds the payroll item's own columns. This row declares no named joins, only basic and
        ''' customSearchJoin, and its XmlType sits in the employees lists namespace.
        ''' </summary>
        Private basicField As PayrollItemSearchRowBasic
        
        ''' <summary>
        ''' Custom joins for payroll item rows. Entries are written as flat, repeated
        ''' customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As PayrollItemSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AsyncGetListResult
        Inherits com.netsuite.webservices.AsyncResult
        
        ''' <summary>
        ''' Carries a ReadResponseList, which sets this class apart from the add, update, upsert and
        ''' delete async results here, since those four all carry a WriteResponseList.
        ''' </summary>
        Private readResponseListField As ReadResponseList
        
        '''<remarks/>
        Public Property readResponseList() As ReadResponseList
            Get
                Return Me.readResponseListField
            End Get
            Set
                Me.readResponseListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AsyncDeleteListResult
        Inherits com.netsuite.webservices.AsyncResult
        
        ''' <summary>
        ''' Holds the per-record outcomes of an async delete. Its type is the same WriteResponseList
        ''' that the add, update and upsert results use.
        ''' </summary>
        Private writeResponseListField As WriteResponseList
        
        '''<remarks/>
        Public Property writeResponseList() As WriteResponseList
            Get
                Return Me.writeResponseListField
            End Get
            Set
                Me.writeResponseListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class WriteResponseList
        
        ''' <summary>
        ''' The XmlElement namespace override writes this element in the core namespace while the
        ''' class belongs to the messages namespace. Removing the override would move the element
        ''' into the messages namespace.
        ''' </summary>
        Private statusField As Status
        
        ''' <summary>
        ''' One WriteResponse per record, written as repeated writeResponse elements with no
        ''' wrapper. The outcome for each record is kept in its own entry, apart from the list-level
        ''' status.
        ''' </summary>
        Private writeResponseField() As WriteResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("writeResponse")>  _
        Public Property writeResponse() As WriteResponse()
            Get
                ' Returns the live array. Code that replaces an entry through this reference
                ' changes what is serialized next.
                Return Me.writeResponseField
            End Get
            Set
                Me.writeResponseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class WriteResponse
        
        ''' <summary>
        ''' Written in the core namespace, like the status on WriteResponseList. The same Status
        ''' type is used for both the list-level outcome and the per-record outcome.
        ''' </summary>
        Private statusField As Status
        
        ''' <summary>
        ''' Has no namespace override, so the baseRef element is written in the class's own messages
        ''' namespace.
        ''' </summary>
        Private baseRefField As BaseRef
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property baseRef() As BaseRef
            Get
                Return Me.baseRefField
            End Get
            Set
                Me.baseRefField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AsyncUpsertListResult
        Inherits com.netsuite.webservices.AsyncResult
        
        ''' <summary>
        ''' Holds the results of an async upsert. Its shape is the same as the add, update and
        ''' delete results: one WriteResponseList property under the AsyncResult base.
        ''' </summary>
        Private writeResponseListField As WriteResponseList
        
        '''<remarks/>
        Public Property writeResponseList() As WriteResponseList
            Get
                Return Me.writeResponseListField
            End Get
            Set
                Me.writeResponseListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AsyncUpdateListResult
        Inherits com.netsuite.webservices.AsyncResult
        
        ''' <summary>
        ''' Holds the results of an async update. Like the other write-list results, it only wraps a
        ''' WriteResponseList.
        ''' </summary>
        Private writeResponseListField As WriteResponseList
        
        '''<remarks/>
        Public Property writeResponseList() As WriteResponseList
            Get
                Return Me.writeResponseListField
            End Get
            Set
                Me.writeResponseListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AsyncAddListResult
        Inherits com.netsuite.webservices.AsyncResult
        
        ''' <summary>
        ''' Holds the results of an async add. It is stored and returned as is, and it is Nothing
        ''' until it is set or read from XML.
        ''' </summary>
        Private writeResponseListField As WriteResponseList
        
        '''<remarks/>
        Public Property writeResponseList() As WriteResponseList
            Get
                Return Me.writeResponseListField
            End Get
            Set
                Me.writeResponseListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AsyncStatusResult
        
        ''' <summary>
        ''' The job identifier, held as a String. It is Nothing until it is assigned.
        ''' </summary>
        Private jobIdField As String
        
        ''' <summary>
        ''' Typed AsyncStatusType. It has no namespace override, so it is written in this class's
        ''' core namespace.
        ''' </summary>
        Private statusField As AsyncStatusType
        
        ''' <summary>
        ''' A Double is a value type, so it cannot be Nothing and starts at 0. XmlSerializer always
        ''' writes it because there is no matching Specified member. A value that was never set
        ''' therefore looks the same as a reported 0.
        ''' </summary>
        Private percentCompletedField As Double
        
        ''' <summary>
        ''' Has the same value-type behavior as percentCompleted. It defaults to 0 and is always
        ''' written.
        ''' </summary>
        Private estRemainingDurationField As Double
        
        '''<remarks/>
        Public Property jobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property status() As AsyncStatusType
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property percentCompleted() As Double
            Get
                Return Me.percentCompletedField
            End Get
            Set
                ' Stores any Double without a range check. Negative values, values above 100, and
                ' NaN are kept as they are.
                Me.percentCompletedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property estRemainingDuration() As Double
            Get
                Return Me.estRemainingDurationField
            End Get
            Set
                Me.estRemainingDurationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class UpdateInviteeStatusReference
        
        ''' <summary>
        ''' The event is given as a RecordRef. It is written as an eventId element and is Nothing
        ''' until it is set.
        ''' </summary>
        Private eventIdField As RecordRef
        
        ''' <summary>
        ''' Typed CalendarEventAttendeeResponse and written as a responseCode element in the core
        ''' namespace.
        ''' </summary>
        Private responseCodeField As CalendarEventAttendeeResponse
        
        '''<remarks/>
        Public Property eventId() As RecordRef
            Get
                Return Me.eventIdField
            End Get
            Set
                Me.eventIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property responseCode() As CalendarEventAttendeeResponse
            Get
                Return Me.responseCodeField
            End Get
            Set
                Me.responseCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DetachBasicReference)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public MustInherit Class DetachReference
        
        ''' <summary>
        ''' DetachReference is MustInherit, so it cannot be created directly and only subclass
        ''' instances can exist. The XmlInclude on the class lets the serializer write and read
        ''' DetachBasicReference wherever the declared type is DetachReference.
        ''' </summary>
        Private detachFromField As BaseRef
        
        '''<remarks/>
        Public Property detachFrom() As BaseRef
            Get
                Return Me.detachFromField
            End Get
            Set
                Me.detachFromField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class DetachBasicReference
        Inherits DetachReference
        
        ''' <summary>
        ''' The second BaseRef in a detach payload. It is paired with the inherited detachFrom.
        ''' </summary>
        Private detachedRecordField As BaseRef
        
        '''<remarks/>
        Public Property detachedRecord() As BaseRef
            Get
                Return Me.detachedRecordField
            End Get
            Set
                Me.detachedRecordField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AttachBasicReference)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AttachContactReference)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public MustInherit Class AttachReference
        
        ''' <summary>
        ''' The XmlInclude attributes on AttachReference list both subclasses, AttachBasicReference
        ''' and AttachContactReference. A new subclass needs its own XmlInclude there, or the
        ''' serializer will not recognize it when the declared type is AttachReference.
        ''' </summary>
        Private attachToField As BaseRef
        
        '''<remarks/>
        Public Property attachTo() As BaseRef
            Get
                Return Me.attachToField
            End Get
            Set
                Me.attachToField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AttachBasicReference
        Inherits AttachReference
        
        ''' <summary>
        ''' The BaseRef being attached in a basic attach. It is paired with the inherited attachTo.
        ''' </summary>
        Private attachedRecordField As BaseRef
        
        '''<remarks/>
        Public Property attachedRecord() As BaseRef
            Get
                Return Me.attachedRecordField
            End Get
            Set
                Me.attachedRecordField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AttachContactReference
        Inherits AttachReference
        
        ''' <summary>
        ''' The contact is given as a RecordRef, which is narrower than the BaseRef used by the
        ''' basic attach payload.
        ''' </summary>
        Private contactField As RecordRef
        
        ''' <summary>
        ''' The contact's role, also a RecordRef. It is set separately from contact and may be left
        ''' Nothing.
        ''' </summary>
        Private contactRoleField As RecordRef
        
        '''<remarks/>
        Public Property contact() As RecordRef
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactRole() As RecordRef
            Get
                Return Me.contactRoleField
            End Get
            Set
                Me.contactRoleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class GetServerTimeResult
        
        ''' <summary>
        ''' A Status written in the class's own core namespace, so no element namespace override is
        ''' needed here.
        ''' </summary>
        Private statusField As Status
        
        ''' <summary>
        ''' A Date value type that defaults to Date.MinValue when never set. XmlSerializer always
        ''' writes it as a dateTime element because it cannot be Nothing.
        ''' </summary>
        Private serverTimeField As Date
        
        '''<remarks/>
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property serverTime() As Date
            Get
                Return Me.serverTimeField
            End Get
            Set
                ' Stores the Date as given, with no conversion of its Kind or time zone.
                Me.serverTimeField = value
            End Set
        End Property
    End Class
End Namespace
