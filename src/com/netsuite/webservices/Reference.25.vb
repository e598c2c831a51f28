' Defines XML-serializable row types, each holding one result row of a search for a single record
' kind: issues, topics, solutions, time sheets, time entries, site categories, coupon codes,
' promotion codes, campaigns and budgets. Each class extends SearchRow and holds a basic object
' with the searched record's own columns. Most also hold join objects with columns from related
' records, and six of the ten add an array of custom search join rows. The classes hold no logic.
' XmlSerializer fills the fields through the property setters when a response is read and reads
' them through the getters when a row is written, so the property names and XML attributes are the
' contract with the service schema. The constructors set no field, so every member stays Nothing
' until the serializer or a caller assigns it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class IssueSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Issue row: basicField carries the issue's own result columns, and the remaining fields
        ''' carry columns reached through joins to support cases, employees, files, entity groups
        ''' and notes. Each stays Nothing unless a matching element is present in the XML or a
        ''' caller sets it.
        ''' </summary>
        Private basicField As IssueSearchRowBasic
        
        Private caseJoinField As SupportCaseSearchRowBasic
        
        ''' <summary>
        ''' employeeJoinField and userJoinField share EmployeeSearchRowBasic and are told apart only
        ''' by element name, so swapping or renaming their properties would silently route employee
        ''' columns into the wrong member.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        Private productTeamJoinField As EntityGroupSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' The field is an array rather than a single object because a row can carry several custom
        ''' join results. It holds whatever array reference is assigned, so later changes a caller
        ''' makes to that array show up in this row too.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        ''' <summary>
        ''' XmlSerializer can only construct this type through a public parameterless constructor,
        ''' so removing it or giving it parameters breaks deserialization of issue rows; the
        ''' attribute keeps the debugger from stopping inside it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like every property in these classes, basic is a plain pass-through to its backing
        ''' field, with no validation, copying or change notification. A Nothing assigned here is
        ''' stored as is, and the serializer then leaves the element out.
        ''' </summary>
        Public Property basic() As IssueSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Setting basic does not touch the join fields, and nothing here checks that the
                ' basic object and the joins describe the same record.
                Me.basicField = value
            End Set
        End Property
        
        Public Property caseJoin() As SupportCaseSearchRowBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property
        
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property productTeamJoin() As EntityGroupSearchRowBasic
            Get
                Return Me.productTeamJoinField
            End Get
            Set
                Me.productTeamJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on the array makes XmlSerializer write each entry as its own
        ''' customSearchJoin element directly inside the row, instead of nesting the entries in a
        ''' wrapper element. For example, a two-entry array yields two sibling customSearchJoin
        ''' elements; dropping the attribute would change the XML shape the service schema expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' A Nothing array and a zero-length array both produce no customSearchJoin
                ' elements, so code reading a row should test this value for Nothing before
                ' indexing into it.
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TopicSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Topic row: its own columns plus joins to solutions and employees, with no custom search
        ''' join array. Adding custom join support here means adding a field and an attributed array
        ''' property shaped like those in IssueSearchRow.
        ''' </summary>
        Private basicField As TopicSearchRowBasic
        
        ''' <summary>
        ''' Every join field in these classes uses a Basic type rather than a full row type. So
        ''' while this topic row points to solutions and SolutionSearchRow points back through
        ''' topicJoin, the rows never nest inside each other.
        ''' </summary>
        Private solutionJoinField As SolutionSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property basic() As TopicSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property solutionJoin() As SolutionSearchRowBasic
            Get
                Return Me.solutionJoinField
            End Get
            Set
                Me.solutionJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class SolutionSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Solution row: combines its own columns with joins to support cases, related solutions,
        ''' topics, employees and notes, plus custom joins.
        ''' </summary>
        Private basicField As SolutionSearchRowBasic
        
        Private caseJoinField As SupportCaseSearchRowBasic
        
        ''' <summary>
        ''' relatedSolutionJoinField has the same type as basicField, so the solution's own columns
        ''' and those of a linked solution both arrive as SolutionSearchRowBasic; only the element
        ''' name tells them apart when reading.
        ''' </summary>
        Private relatedSolutionJoinField As SolutionSearchRowBasic
        
        Private topicJoinField As TopicSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property basic() As SolutionSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property caseJoin() As SupportCaseSearchRowBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property
        
        Public Property relatedSolutionJoin() As SolutionSearchRowBasic
            Get
                Return Me.relatedSolutionJoinField
            End Get
            Set
                Me.relatedSolutionJoinField = value
            End Set
        End Property
        
        Public Property topicJoin() As TopicSearchRowBasic
            Get
                Return Me.topicJoinField
            End Get
            Set
                Me.topicJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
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
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class TimeSheetSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The time sheet row uses the employees transactions namespace, not the support lists
        ''' namespace used above. The XmlType namespace qualifies the type in XML, so moving a class
        ''' to another namespace changes the qualified names the serializer writes and expects.
        ''' </summary>
        Private basicField As TimeSheetSearchRowBasic
        
        Private employeeJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' timeEntryJoinField links the sheet to time entry columns, while TimeEntrySearchRow
        ''' carries a timeSheetJoin back. The field is a single object, not an array, so it holds
        ''' one entry's columns per row.
        ''' </summary>
        Private timeEntryJoinField As TimeEntrySearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property basic() As TimeSheetSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        Public Property timeEntryJoin() As TimeEntrySearchRowBasic
            Get
                Return Me.timeEntryJoinField
            End Get
            Set
                Me.timeEntryJoinField = value
            End Set
        End Property
        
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
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class TimeEntrySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The time entry row has the most joins in this file, with seventeen named join fields
        ''' covering calls, cases, classes, customers, departments, employees, events, items, jobs,
        ''' locations, project tasks, task assignments, resource allocations, tasks, time sheets,
        ''' users and vendors, plus custom joins.
        ''' </summary>
        Private basicField As TimeEntrySearchRowBasic
        
        Private callJoinField As PhoneCallSearchRowBasic
        
        Private caseJoinField As SupportCaseSearchRowBasic
        
        Private classJoinField As ClassificationSearchRowBasic
        
        Private customerJoinField As CustomerSearchRowBasic
        
        Private departmentJoinField As DepartmentSearchRowBasic
        
        ''' <summary>
        ''' As in IssueSearchRow, employeeJoin and userJoin both hold EmployeeSearchRowBasic and are
        ''' kept apart only by element name.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic
        
        Private eventJoinField As CalendarEventSearchRowBasic
        
        Private itemJoinField As ItemSearchRowBasic
        
        Private jobJoinField As JobSearchRowBasic
        
        Private locationJoinField As LocationSearchRowBasic
        
        Private projectTaskJoinField As ProjectTaskSearchRowBasic
        
        Private projectTaskAssignmentJoinField As ProjectTaskAssignmentSearchRowBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchRowBasic
        
        Private taskJoinField As TaskSearchRowBasic
        
        Private timeSheetJoinField As TimeSheetSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private vendorJoinField As VendorSearchRowBasic
        
        ''' <summary>
        ''' This array is the only member here that can carry more than one join result; each of the
        ''' seventeen named joins holds at most one object.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' MyBase.New runs SearchRow's parameterless constructor first, and the row adds no
            ' initialization of its own, so all seventeen joins and the custom array start as
            ' Nothing.
            MyBase.New
        End Sub
        
        Public Property basic() As TimeEntrySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property callJoin() As PhoneCallSearchRowBasic
            Get
                Return Me.callJoinField
            End Get
            Set
                Me.callJoinField = value
            End Set
        End Property
        
        Public Property caseJoin() As SupportCaseSearchRowBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property
        
        Public Property classJoin() As ClassificationSearchRowBasic
            Get
                Return Me.classJoinField
            End Get
            Set
                Me.classJoinField = value
            End Set
        End Property
        
        Public Property customerJoin() As CustomerSearchRowBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        Public Property departmentJoin() As DepartmentSearchRowBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property
        
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        Public Property eventJoin() As CalendarEventSearchRowBasic
            Get
                Return Me.eventJoinField
            End Get
            Set
                Me.eventJoinField = value
            End Set
        End Property
        
        Public Property itemJoin() As ItemSearchRowBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property
        
        Public Property jobJoin() As JobSearchRowBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
            End Set
        End Property
        
        Public Property locationJoin() As LocationSearchRowBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property
        
        Public Property projectTaskJoin() As ProjectTaskSearchRowBasic
            Get
                Return Me.projectTaskJoinField
            End Get
            Set
                Me.projectTaskJoinField = value
            End Set
        End Property
        
        Public Property projectTaskAssignmentJoin() As ProjectTaskAssignmentSearchRowBasic
            Get
                Return Me.projectTaskAssignmentJoinField
            End Get
            Set
                Me.projectTaskAssignmentJoinField = value
            End Set
        End Property
        
        Public Property resourceAllocationJoin() As ResourceAllocationSearchRowBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property
        
        Public Property taskJoin() As TaskSearchRowBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
            End Set
        End Property
        
        Public Property timeSheetJoin() As TimeSheetSearchRowBasic
            Get
                Return Me.timeSheetJoinField
            End Get
            Set
                Me.timeSheetJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property vendorJoin() As VendorSearchRowBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property
        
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:website_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SiteCategorySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The site category row belongs to the website lists namespace and has no custom join
        ''' array.
        ''' </summary>
        Private basicField As SiteCategorySearchRowBasic
        
        ''' <summary>
        ''' shopperJoinField uses CustomerSearchRowBasic, the same type TimeEntrySearchRow uses for
        ''' customerJoin, so shopper columns can be read with the same code as customer columns.
        ''' </summary>
        Private shopperJoinField As CustomerSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property basic() As SiteCategorySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property shopperJoin() As CustomerSearchRowBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                Me.shopperJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:marketing_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class CouponCodeSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The coupon code row has only its own-columns object and one employee join, with no
        ''' custom join array, while the similar PromotionCodeSearchRow below adds one.
        ''' </summary>
        Private basicField As CouponCodeSearchRowBasic
        
        ''' <summary>
        ''' The type of userJoinField matches the userJoin members of the other rows that have one,
        ''' so shared code can read user columns the same way across these row types.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property basic() As CouponCodeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:marketing_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PromotionCodeSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The promotion code row pairs its own columns with an employee join and a custom join
        ''' array mapped by the same flat-element rule as the other rows.
        ''' </summary>
        Private basicField As PromotionCodeSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property basic() As PromotionCodeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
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
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:marketing_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class CampaignSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Campaign row: joins entities, files, messages, originating leads, promotion codes,
        ''' transactions, employees and notes, plus custom joins.
        ''' </summary>
        Private basicField As CampaignSearchRowBasic
        
        ''' <summary>
        ''' campaignRecipientJoinField uses the general EntitySearchRowBasic rather than the
        ''' customer- or employee-specific types used elsewhere in this file, so code reading
        ''' recipient columns works against the entity-level shape.
        ''' </summary>
        Private campaignRecipientJoinField As EntitySearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        Private messagesJoinField As MessageSearchRowBasic
        
        Private originatingLeadJoinField As OriginatingLeadSearchRowBasic
        
        ''' <summary>
        ''' promotionCodeJoinField holds PromotionCodeSearchRowBasic, the type
        ''' PromotionCodeSearchRow.basic also uses, so promotion columns from a campaign join and
        ''' from a promotion code search can be handled by one piece of code.
        ''' </summary>
        Private promotionCodeJoinField As PromotionCodeSearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property basic() As CampaignSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property campaignRecipientJoin() As EntitySearchRowBasic
            Get
                Return Me.campaignRecipientJoinField
            End Get
            Set
                Me.campaignRecipientJoinField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property messagesJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        Public Property originatingLeadJoin() As OriginatingLeadSearchRowBasic
            Get
                Return Me.originatingLeadJoinField
            End Get
            Set
                Me.originatingLeadJoinField = value
            End Set
        End Property
        
        Public Property promotionCodeJoin() As PromotionCodeSearchRowBasic
            Get
                Return Me.promotionCodeJoinField
            End Get
            Set
                Me.promotionCodeJoinField = value
            End Set
        End Property
        
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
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
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:financial_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class BudgetSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The budget row, in the financial transactions namespace, is the only class here with
        ''' neither a join field nor a custom join array; it wraps just the budget's own columns.
        ''' </summary>
        Private basicField As BudgetSearchRowBasic
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Reading a budget result therefore goes entirely through basic. When basic is Nothing,
        ''' the row carries nothing beyond what SearchRow itself defines.
        ''' </summary>
        Public Property basic() As BudgetSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
    End Class
    
End Namespace
