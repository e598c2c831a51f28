' Request-side classes for time bill searches, which the XmlSerializer reads and writes in the
' employees transactions namespace. TimeBillSearchAdvanced wraps a TimeBillSearch as criteria with
' a TimeBillSearchRow as columns, plus two string attributes. TimeBillSearch holds the basic time
' bill filters, sixteen typed join filter sets and a repeatable custom join list. Nothing is
' computed or validated: callers fill only the parts they need, and properties left Nothing are
' omitted from the XML.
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
    ''' The attributes are listed in a different order than in the other wrapper classes. .NET
    ''' attribute order has no effect, so serialization and debugger behavior are the same.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TimeBillSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Time bill criteria. Most of their members are joins.
        ''' </summary>
        Private criteriaField As TimeBillSearch
        
        ''' <summary>
        ''' Column row for time bill results.
        ''' </summary>
        Private columnsField As TimeBillSearchRow
        
        ''' <summary>
        ''' Serialized as an attribute on the wrapper element.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As TimeBillSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As TimeBillSearchRow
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
    ''' Time bill criteria. Each join is typed after a related record's basic search class, so
    ''' filters for that record are built with the same type its own search uses. Any combination of
    ''' joins may be set at once. Those left Nothing are simply not written.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TimeBillSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the time bill's own fields.
        ''' </summary>
        Private basicField As TimeBillSearchBasic
        
        Private callJoinField As PhoneCallSearchBasic
        
        Private caseJoinField As SupportCaseSearchBasic
        
        ''' <summary>
        ''' Typed as ClassificationSearchBasic, written under the classJoin element.
        ''' </summary>
        Private classJoinField As ClassificationSearchBasic
        
        Private customerJoinField As CustomerSearchBasic
        
        Private departmentJoinField As DepartmentSearchBasic
        
        ''' <summary>
        ''' Same type as userJoinField below, but a different element. Setting employeeJoin leaves
        ''' userJoin Nothing, so the two filter sets never mix.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchBasic
        
        Private eventJoinField As CalendarEventSearchBasic
        
        Private itemJoinField As ItemSearchBasic
        
        Private jobJoinField As JobSearchBasic
        
        Private locationJoinField As LocationSearchBasic
        
        ''' <summary>
        ''' Kept apart from projectTaskAssignmentJoinField, which has its own basic type.
        ''' </summary>
        Private projectTaskJoinField As ProjectTaskSearchBasic
        
        Private projectTaskAssignmentJoinField As ProjectTaskAssignmentSearchBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchBasic
        
        Private taskJoinField As TaskSearchBasic
        
        ''' <summary>
        ''' Second EmployeeSearchBasic join, separate from employeeJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Private vendorJoinField As VendorSearchBasic
        
        ''' <summary>
        ''' Backing array for custom joins. Nothing and zero-length both produce no customSearchJoin
        ''' elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As TimeBillSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property callJoin() As PhoneCallSearchBasic
            Get
                Return Me.callJoinField
            End Get
            Set
                Me.callJoinField = value
            End Set
        End Property
        
        Public Property caseJoin() As SupportCaseSearchBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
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
        
        Public Property customerJoin() As CustomerSearchBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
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
        
        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        Public Property eventJoin() As CalendarEventSearchBasic
            Get
                Return Me.eventJoinField
            End Get
            Set
                Me.eventJoinField = value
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
        
        Public Property jobJoin() As JobSearchBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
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
        
        Public Property projectTaskJoin() As ProjectTaskSearchBasic
            Get
                Return Me.projectTaskJoinField
            End Get
            Set
                Me.projectTaskJoinField = value
            End Set
        End Property
        
        Public Property projectTaskAssignmentJoin() As ProjectTaskAssignmentSearchBasic
            Get
                Return Me.projectTaskAssignmentJoinField
            End Get
            Set
                Me.projectTaskAssignmentJoinField = value
            End Set
        End Property
        
        Public Property resourceAllocationJoin() As ResourceAllocationSearchBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property
        
        Public Property taskJoin() As TaskSearchBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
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
        
        Public Property vendorJoin() As VendorSearchBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry becomes its own customSearchJoin element directly inside the criteria
        ''' element, in array order, with no enclosing list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' The array is kept by reference, so changing its entries later changes this
                ' object's serialized output.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
