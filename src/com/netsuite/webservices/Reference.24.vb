Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class CalendarEventSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The type is bound to the scheduling urn given in XmlType. The serializer matches an
        ''' incoming xsi:type against that namespace and the class name, so changing either stops
        ''' rows of this kind from being read as this class. Every member starts as Nothing and
        ''' stays Nothing for any element the response omits, so each one needs a Nothing check
        ''' before use.
        ''' </summary>
        Private basicField As CalendarEventSearchRowBasic
        
        ''' <summary>
        ''' attendeeJoin, attendeeContactJoin and attendeeCustomerJoin are each read from their own
        ''' element. An absent one leaves only that field Nothing, and none of them is filled from
        ''' another.
        ''' </summary>
        Private attendeeJoinField As EntitySearchRowBasic
        
        ''' <summary>
        ''' Holds the contact built from the attendeeContactJoin element. The class does not merge
        ''' it with attendeeJoin or attendeeCustomerJoin, so a caller that wants attendee details
        ''' has to test the three fields one at a time for Nothing.
        ''' </summary>
        Private attendeeContactJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' Holds the customer built from the attendeeCustomerJoin element. Its type is the one
        ''' CustomerSearchRow exposes as basic, so a routine written for a customer row's basic part
        ''' can also take this value once it is known not to be Nothing.
        ''' </summary>
        Private attendeeCustomerJoinField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' Receives the support case part of the row. No member of the class computes it, so the
        ''' value is exactly what the setter was last given, whether by the serializer or by a
        ''' caller.
        ''' </summary>
        Private caseJoinField As SupportCaseSearchRowBasic
        
        ''' <summary>
        ''' fileJoin has the FileSearchRowBasic type here and also on FolderSearchRow,
        ''' VendorSearchRow, PartnerSearchRow and CustomerSearchRow, so one helper can read file
        ''' data from any of these rows.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic
        
        ''' <summary>
        ''' Holds the opportunity part. PartnerSearchRow and CustomerSearchRow declare an
        ''' opportunityJoin of the same OpportunitySearchRowBasic type, so the same reading code
        ''' serves all three.
        ''' </summary>
        Private opportunityJoinField As OpportunitySearchRowBasic
        
        ''' <summary>
        ''' originatingLeadJoin is typed OriginatingLeadSearchRowBasic, the type
        ''' OriginatingLeadSearchRow exposes as basic, so lead data has the same shape whether it
        ''' arrives as a join here or as a lead row of its own.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchRowBasic
        
        ''' <summary>
        ''' timeJoin holds TimeBillSearchRowBasic, the same type as timeJoin on CustomerSearchRow.
        ''' </summary>
        Private timeJoinField As TimeBillSearchRowBasic
        
        ''' <summary>
        ''' transactionJoin uses TransactionSearchRowBasic, which VendorSearchRow, PartnerSearchRow
        ''' and CustomerSearchRow also use for their transactionJoin.
        ''' </summary>
        Private transactionJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' userJoin is typed EmployeeSearchRowBasic in every class of this file that declares it.
        ''' BillingAccountSearchRow and OriginatingLeadSearchRow declare no userJoin here, so code
        ''' reading userJoin must first know it holds one of the classes that do.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' userNotesJoin is NoteSearchRowBasic, the same type as userNotesJoin on VendorSearchRow,
        ''' PartnerSearchRow and CustomerSearchRow.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' This is the only array member of the row. It holds the custom joins in the order their
        ''' elements appear in the response.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        ''' <summary>
        ''' No element attribute renames these properties, so each property name is also the element
        ''' name it binds to. Renaming a property leaves the matching element unread and the
        ''' property Nothing, and the serializer raises no error for the skipped element.
        ''' </summary>
        Public Property basic() As CalendarEventSearchRowBasic
            Get
                ' The getter hands back the stored field with no default applied. A row without a
                ' basic element returns Nothing here.
                Return Me.basicField
            End Get
            Set
                ' Clearing basic with Nothing is allowed. When the row is written back out, the
                ' serializer leaves out an element whose property is Nothing rather than writing
                ' an empty one, so a cleared basic disappears from the output.
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Public properties are written in the order they are declared. Moving a property block
        ''' changes the element order of any row this class serializes.
        ''' </summary>
        Public Property attendeeJoin() As EntitySearchRowBasic
            Get
                ' Returns the stored attendee entity unchanged. Given a response row with an
                ' attendeeJoin element but no attendeeContactJoin element, this returns an object
                ' while attendeeContactJoin returns Nothing.
                Return Me.attendeeJoinField
            End Get
            Set
                ' The serializer assigns the built attendee object through this setter while
                ' reading. Any check added here would therefore run for every row it deserializes,
                ' and not just for calls from application code.
                Me.attendeeJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared after attendeeJoin, so when a row is serialized the attendeeContactJoin element
        ''' follows the attendeeJoin element.
        ''' </summary>
        Public Property attendeeContactJoin() As ContactSearchRowBasic
            Get
                ' This getter has no side effect. Calling it repeatedly returns the same stored
                ' value until a setter runs.
                Return Me.attendeeContactJoinField
            End Get
            Set
                ' Accepts Nothing as well as an object. Nothing here ties this value to
                ' attendeeJoin or attendeeCustomerJoin.
                Me.attendeeContactJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Binds to the attendeeCustomerJoin element through its property name, in the namespace
        ''' given by the class's XmlType.
        ''' </summary>
        Public Property attendeeCustomerJoin() As CustomerSearchRowBasic
            Get
                Return Me.attendeeCustomerJoinField
            End Get
            Set
                ' A caller may assign an attendee customer to a row it builds itself. The
                ' serializer then writes that value as an attendeeCustomerJoin element in its
                ' declared position.
                Me.attendeeCustomerJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' caseJoin is declared between attendeeCustomerJoin and fileJoin, and that placement fixes
        ''' where its element sits when this row is written.
        ''' </summary>
        Public Property caseJoin() As SupportCaseSearchRowBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the file part stored for this row. Its type is only the basic part of a file, so
        ''' a calendar event row does not carry the shopperJoin or userJoin that a FileSearchRow
        ''' has.
        ''' </summary>
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property opportunityJoin() As OpportunitySearchRowBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                ' Replacing the opportunity part here does not touch any other member of the
                ' calendar event row.
                Me.opportunityJoinField = value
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
        
        Public Property timeJoin() As TimeBillSearchRowBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                Me.timeJoinField = value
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
        
        ''' <summary>
        ''' userJoin is read from its own element and has no link to the attendee joins. A row may
        ''' carry this value while all three attendee joins are Nothing.
        ''' </summary>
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
                ' Returns the note part, or Nothing for a row whose response had no userNotesJoin
                ' element.
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XmlElement attribute makes each custom join a repeated sibling element named
        ''' customSearchJoin, with no wrapper element around them. Without it the serializer would
        ''' expect one wrapper holding the items, and the custom joins in a response would not be
        ''' read. When no such element arrives the array is left as Nothing, not empty, so check for
        ''' Nothing before reading its Length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the stored array itself, so a caller that changes an item through it
                ' changes the row. A response row with three customSearchJoin elements gives
                ' Length 3, with index 0 holding the first element read.
                Return Me.customSearchJoinField
            End Get
            Set
                ' The setter keeps the caller's array itself rather than a copy, so later changes
                ' to that array show through this property. Assigning Nothing is accepted.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemSupplyPlanSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Bound to the demandplanning urn, which ItemDemandPlanSearchRow also uses. The two
        ''' classes are told apart only by their names within that namespace, so neither can be
        ''' renamed to the other's name.
        ''' </summary>
        Private basicField As ItemSupplyPlanSearchRowBasic
        
        ''' <summary>
        ''' itemJoin has the ItemSearchRowBasic type used by itemJoin on ItemDemandPlanSearchRow, so
        ''' code reading the item from either plan row can share one path.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' locationJoin is LocationSearchRowBasic on both plan rows and appears on no other row in
        ''' this file.
        ''' </summary>
        Private locationJoinField As LocationSearchRowBasic
        
        ''' <summary>
        ''' userJoin is declared after locationJoin, so its element is written after the location
        ''' element.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' The custom join array backs customSearchJoin. It stays Nothing until the serializer or a
        ''' caller assigns an array.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        ''' <summary>
        ''' basic is typed ItemSupplyPlanSearchRowBasic. The supply plan's own values come from this
        ''' element and not from itemJoin, which holds the joined item's values.
        ''' </summary>
        Public Property basic() As ItemSupplyPlanSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Accepts Nothing. A supply plan row with basic set to Nothing is written with no
                ' basic element at all.
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the joined item part, or Nothing when the row had no itemJoin element.
        ''' </summary>
        Public Property itemJoin() As ItemSearchRowBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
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
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like the other customSearchJoin arrays. A supply plan row with two
        ''' customSearchJoin siblings reads back as an array of Length 2, kept in arrival order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the array the serializer or a caller stored, with no copy, so code that
                ' sorts it in place reorders the row's custom joins.
                Return Me.customSearchJoinField
            End Get
            Set
                ' The serializer assigns the finished array through this setter after collecting
                ' the repeated elements, so the property receives one assignment rather than one
                ' per element.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ItemDemandPlanSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' basic is ItemDemandPlanSearchRowBasic, whereas ItemSupplyPlanSearchRow uses
        ''' ItemSupplyPlanSearchRowBasic. The joins the two plan rows have in common share their
        ''' types.
        ''' </summary>
        Private basicField As ItemDemandPlanSearchRowBasic
        
        ''' <summary>
        ''' itemJoin is declared before lastAlternateSourceItemJoin, so on output the item element
        ''' comes first and the two same-typed joins keep that order.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' lastAlternateSourceItemJoin has the same type as itemJoin. Only the element name tells
        ''' the two item joins apart, so swapping the property names would swap which item a caller
        ''' reads.
        ''' </summary>
        Private lastAlternateSourceItemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' locationJoin follows the two item joins in declaration order, and so also in element
        ''' order.
        ''' </summary>
        Private locationJoinField As LocationSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Backing array for customSearchJoin. It is Nothing until a response row carries at least
        ''' one customSearchJoin element or a caller assigns an array.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        Public Property basic() As ItemDemandPlanSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property itemJoin() As ItemSearchRowBasic
            Get
                ' Returns the main item join. In a row where both item elements arrive, this and
                ' lastAlternateSourceItemJoin are separate values built from separate elements,
                ' even when they hold the same item values.
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns only what the lastAlternateSourceItemJoin element supplied. It never
        ''' falls back to itemJoin.
        ''' </summary>
        Public Property lastAlternateSourceItemJoin() As ItemSearchRowBasic
            Get
                Return Me.lastAlternateSourceItemJoinField
            End Get
            Set
                ' Storing a value here leaves itemJoin as it was.
                Me.lastAlternateSourceItemJoinField = value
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
                ' Returns the demand plan row's custom joins in arrival order; index 0 is the
                ' first customSearchJoin element read.
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_1.documents.webservices.netsuite.com")>  _
    Partial Public Class FolderSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Bound to the filecabinet urn, as FileSearchRow is. This row has no customSearchJoin
        ''' member, so any custom join elements in a folder result are skipped when it is read.
        ''' </summary>
        Private basicField As FolderSearchRowBasic
        
        ''' <summary>
        ''' fileJoin uses FileSearchRowBasic, the same type FileSearchRow exposes as basic.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic
        
        ''' <summary>
        ''' userJoin is the last member declared, so its element is the last one written for a
        ''' folder row.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' basic holds the folder's own values as FolderSearchRowBasic. The file part comes through
        ''' fileJoin, which has a different type.
        ''' </summary>
        Public Property basic() As FolderSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Replacing basic on a folder row leaves fileJoin and userJoin unchanged.
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the file part or Nothing. A folder row read from a response without a fileJoin
        ''' element gives Nothing here even when the basic part is present.
        ''' </summary>
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_1.documents.webservices.netsuite.com")>  _
    Partial Public Class FileSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The basic part of a file row is FileSearchRowBasic, the type that other rows take as
        ''' fileJoin, so file values have the same shape whether they are the row itself or a join.
        ''' </summary>
        Private basicField As FileSearchRowBasic
        
        ''' <summary>
        ''' shopperJoin reads into CustomerSearchRowBasic, the same type CustomerSearchRow exposes
        ''' as basic.
        ''' </summary>
        Private shopperJoinField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' userJoin is declared after shopperJoin, which puts its element after the shopper element
        ''' on output.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        Public Property basic() As FileSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the customer part read from shopperJoin. Nothing here means the element was
        ''' absent from the row or that the property was never assigned.
        ''' </summary>
        Public Property shopperJoin() As CustomerSearchRowBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                ' Setting shopperJoin does not change basic or userJoin; the members of a file row
                ' are stored apart.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class BillingAccountSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' This row has only basic and the custom join array. No other join elements bind to it, so
        ''' any others in a response are skipped.
        ''' </summary>
        Private basicField As BillingAccountSearchRowBasic
        
        ''' <summary>
        ''' Backing array for the custom joins of a billing account row. It is Nothing until
        ''' assigned.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        ''' <summary>
        ''' basic is typed BillingAccountSearchRowBasic, the same type CustomerSearchRow uses for
        ''' billingAccountJoin.
        ''' </summary>
        Public Property basic() As BillingAccountSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Stores the billing account's own values. A billing account row built in code
                ' needs this set before a basic element is written.
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A billing account row with no customSearchJoin elements leaves this Nothing. An empty
        ''' array set by a caller writes no elements, so after a round trip through the serializer
        ''' it comes back as Nothing rather than as Length 0.
        ''' </summary>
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class OriginatingLeadSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' This row has the same shape as BillingAccountSearchRow: basic plus the custom join
        ''' array, nothing else.
        ''' </summary>
        Private basicField As OriginatingLeadSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        ''' <summary>
        ''' basic is OriginatingLeadSearchRowBasic, the type that CalendarEventSearchRow and
        ''' CustomerSearchRow use for originatingLeadJoin.
        ''' </summary>
        Public Property basic() As OriginatingLeadSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A lead row written with this set to an array of two items writes two customSearchJoin
        ''' siblings after the basic element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Keeps the caller's array, so changing an item slot of that array afterwards
                ' changes what this lead row writes.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class JobTypeSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' JobTypeSearchRow, JobStatusSearchRow and CustomerStatusSearchRow each have only basic
        ''' and userJoin. With no custom join array, custom join elements in their results are
        ''' skipped.
        ''' </summary>
        Private basicField As JobTypeSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' basic is JobTypeSearchRowBasic. JobStatusSearchRow and CustomerStatusSearchRow have the
        ''' same two-member layout with their own basic types, so code that needs only userJoin can
        ''' treat the three alike.
        ''' </summary>
        Public Property basic() As JobTypeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the employee part of a job type row, or Nothing when the row had no userJoin
        ''' element.
        ''' </summary>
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class JobStatusSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' basic is JobStatusSearchRowBasic. Apart from that type, this row matches
        ''' JobTypeSearchRow member for member.
        ''' </summary>
        Private basicField As JobStatusSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Public Property basic() As JobStatusSearchRowBasic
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class CustomerStatusSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' basic is CustomerStatusSearchRowBasic, a different type from the CustomerSearchRowBasic
        ''' of CustomerSearchRow. The two are separate rows in the same namespace.
        ''' </summary>
        Private basicField As CustomerStatusSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Public Property basic() As CustomerStatusSearchRowBasic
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class EntityGroupSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' basic is EntityGroupSearchRowBasic and holds the group's own values. Entity values
        ''' arrive separately through groupMemberJoin.
        ''' </summary>
        Private basicField As EntityGroupSearchRowBasic
        
        ''' <summary>
        ''' groupMemberJoin uses EntitySearchRowBasic, the same type as attendeeJoin on
        ''' CalendarEventSearchRow.
        ''' </summary>
        Private groupMemberJoinField As EntitySearchRowBasic
        
        ''' <summary>
        ''' userJoin is declared between groupMemberJoin and the custom join array, which sets its
        ''' place in the written element order.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Backing array for customSearchJoin on a group row. It is Nothing until assigned.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        Public Property basic() As EntityGroupSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the entity part read from groupMemberJoin. A group row holds one such value in
        ''' this property, not a list, unlike customSearchJoin below.
        ''' </summary>
        Public Property groupMemberJoin() As EntitySearchRowBasic
            Get
                Return Me.groupMemberJoinField
            End Get
            Set
                ' Replaces the group member part. userJoin and the custom joins stay as they were.
                Me.groupMemberJoinField = value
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
                ' Keeps the caller's array as is. The row keeps no separate count, so the array's
                ' Length is the number of custom joins it writes.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class VendorSearchRow
        Inherits SearchRow
        
        Private basicField As VendorSearchRowBasic
        
        ''' <summary>
        ''' accountJoin and expAccountJoin share AccountSearchRowBasic. Only their element names
        ''' tell them apart.
        ''' </summary>
        Private accountJoinField As AccountSearchRowBasic
        
        ''' <summary>
        ''' campaignResponseJoin is CampaignSearchRowBasic here, on PartnerSearchRow and on
        ''' CustomerSearchRow.
        ''' </summary>
        Private campaignResponseJoinField As CampaignSearchRowBasic
        
        ''' <summary>
        ''' contactJoin and contactPrimaryJoin both read ContactSearchRowBasic, each from its own
        ''' element. Either can be Nothing while the other is set.
        ''' </summary>
        Private contactJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' contactPrimaryJoin is declared right after contactJoin, so the two contact elements are
        ''' written in that order.
        ''' </summary>
        Private contactPrimaryJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' expAccountJoin is declared well after accountJoin, with campaignResponseJoin and both
        ''' contact joins between them, so the two account elements are not adjacent in the output.
        ''' </summary>
        Private expAccountJoinField As AccountSearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        ''' <summary>
        ''' messagesJoin, messagesFromJoin and messagesToJoin are three independent elements of one
        ''' type. None is derived from the others.
        ''' </summary>
        Private messagesJoinField As MessageSearchRowBasic
        
        ''' <summary>
        ''' messagesFromJoin sits between messagesJoin and messagesToJoin in both declaration order
        ''' and element order.
        ''' </summary>
        Private messagesFromJoinField As MessageSearchRowBasic
        
        Private messagesToJoinField As MessageSearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        Public Property basic() As VendorSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the account part from accountJoin. Because expAccountJoin has the same type, a
        ''' row carrying only an expAccountJoin element gives Nothing here and an object there.
        ''' </summary>
        Public Property accountJoin() As AccountSearchRowBasic
            Get
                Return Me.accountJoinField
            End Get
            Set
                ' Setting accountJoin leaves expAccountJoin unchanged.
                Me.accountJoinField = value
            End Set
        End Property
        
        Public Property campaignResponseJoin() As CampaignSearchRowBasic
            Get
                Return Me.campaignResponseJoinField
            End Get
            Set
                Me.campaignResponseJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A vendor row with a contactPrimaryJoin element and no contactJoin element returns
        ''' Nothing here; no fallback reads the primary contact.
        ''' </summary>
        Public Property contactJoin() As ContactSearchRowBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = value
            End Set
        End Property
        
        Public Property contactPrimaryJoin() As ContactSearchRowBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                ' contactPrimaryJoin is set independently of contactJoin, so a row may hold two
                ' different contacts, or the same values twice.
                Me.contactPrimaryJoinField = value
            End Set
        End Property
        
        Public Property expAccountJoin() As AccountSearchRowBasic
            Get
                Return Me.expAccountJoinField
            End Get
            Set
                Me.expAccountJoinField = value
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
        
        ''' <summary>
        ''' Returns the value from the messagesJoin element alone. It does not gather
        ''' messagesFromJoin or messagesToJoin into it.
        ''' </summary>
        Public Property messagesJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        Public Property messagesFromJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesFromJoinField
            End Get
            Set
                Me.messagesFromJoinField = value
            End Set
        End Property
        
        Public Property messagesToJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesToJoinField
            End Get
            Set
                Me.messagesToJoinField = value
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
        
        ''' <summary>
        ''' The vendor row's custom joins are written after userNotesJoin because this property is
        ''' declared last.
        ''' </summary>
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class PartnerSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' This row shares most join names with VendorSearchRow. It has customerJoin and
        ''' opportunityJoin where Vendor has accountJoin and expAccountJoin, so code handling both
        ''' row types cannot map them member for member.
        ''' </summary>
        Private basicField As PartnerSearchRowBasic
        
        ''' <summary>
        ''' On a partner row campaignResponseJoin comes right after basic, whereas on
        ''' VendorSearchRow accountJoin sits between them, so element positions differ between the
        ''' two rows.
        ''' </summary>
        Private campaignResponseJoinField As CampaignSearchRowBasic
        
        Private contactJoinField As ContactSearchRowBasic
        
        Private contactPrimaryJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' customerJoin is CustomerSearchRowBasic, the type CustomerSearchRow uses for basic,
        ''' parentCustomerJoin, subCustomerJoin and topLevelParentJoin.
        ''' </summary>
        Private customerJoinField As CustomerSearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        Private messagesJoinField As MessageSearchRowBasic
        
        Private messagesFromJoinField As MessageSearchRowBasic
        
        Private messagesToJoinField As MessageSearchRowBasic
        
        ''' <summary>
        ''' opportunityJoin is declared between messagesToJoin and transactionJoin, which fixes its
        ''' element position.
        ''' </summary>
        Private opportunityJoinField As OpportunitySearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        ''' <summary>
        ''' basic is PartnerSearchRowBasic, the type CustomerSearchRow uses for partnerJoin.
        ''' </summary>
        Public Property basic() As PartnerSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property campaignResponseJoin() As CampaignSearchRowBasic
            Get
                Return Me.campaignResponseJoinField
            End Get
            Set
                Me.campaignResponseJoinField = value
            End Set
        End Property
        
        Public Property contactJoin() As ContactSearchRowBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = value
            End Set
        End Property
        
        Public Property contactPrimaryJoin() As ContactSearchRowBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                Me.contactPrimaryJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the customer part of a partner row, or Nothing when no customerJoin element was
        ''' read.
        ''' </summary>
        Public Property customerJoin() As CustomerSearchRowBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                ' Assigning a customer here does not change opportunityJoin or transactionJoin on
                ' the partner row.
                Me.customerJoinField = value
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
        
        Public Property messagesFromJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesFromJoinField
            End Get
            Set
                Me.messagesFromJoinField = value
            End Set
        End Property
        
        Public Property messagesToJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesToJoinField
            End Get
            Set
                Me.messagesToJoinField = value
            End Set
        End Property
        
        Public Property opportunityJoin() As OpportunitySearchRowBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = value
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
        
        ''' <summary>
        ''' Custom joins on a partner row follow userNotesJoin in the output, so the end of its
        ''' layout matches the vendor row's.
        ''' </summary>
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class CustomerSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' This row has one basic member, thirty-three single joins and the custom join array.
        ''' Every join is read only if its element is present, so a row carrying just the basic
        ''' element has all the other members Nothing.
        ''' </summary>
        Private basicField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' billingAccountJoin reads BillingAccountSearchRowBasic, the type BillingAccountSearchRow
        ''' exposes as basic.
        ''' </summary>
        Private billingAccountJoinField As BillingAccountSearchRowBasic
        
        ''' <summary>
        ''' BillingScheduleSearchRowBasic is used by no other row in this file.
        ''' </summary>
        Private billingScheduleJoinField As BillingScheduleSearchRowBasic
        
        ''' <summary>
        ''' callJoin is PhoneCallSearchRowBasic. The element it binds to is named after the property
        ''' callJoin, not after the type.
        ''' </summary>
        Private callJoinField As PhoneCallSearchRowBasic
        
        ''' <summary>
        ''' campaignResponseJoin and leadSourceJoin both read CampaignSearchRowBasic from different
        ''' elements.
        ''' </summary>
        Private campaignResponseJoinField As CampaignSearchRowBasic
        
        ''' <summary>
        ''' caseJoin uses SupportCaseSearchRowBasic, as caseJoin on CalendarEventSearchRow does.
        ''' </summary>
        Private caseJoinField As SupportCaseSearchRowBasic
        
        ''' <summary>
        ''' contactJoin and contactPrimaryJoin follow the same pair pattern as on VendorSearchRow
        ''' and PartnerSearchRow.
        ''' </summary>
        Private contactJoinField As ContactSearchRowBasic
        
        Private contactPrimaryJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' eventJoin holds CalendarEventSearchRowBasic, the basic type of a calendar event row, not
        ''' a CalendarEventSearchRow.
        ''' </summary>
        Private eventJoinField As CalendarEventSearchRowBasic
        
        ''' <summary>
        ''' fileJoin is declared just before hostedPageJoin, so on output the two same-typed file
        ''' elements sit side by side, with fileJoin first.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic
        
        ''' <summary>
        ''' hostedPageJoin and fileJoin share FileSearchRowBasic. Only their element names tell them
        ''' apart.
        ''' </summary>
        Private hostedPageJoinField As FileSearchRowBasic
        
        Private jobJoinField As JobSearchRowBasic
        
        ''' <summary>
        ''' leadSourceJoin is declared well after campaignResponseJoin, so the two campaign elements
        ''' are not adjacent in the output.
        ''' </summary>
        Private leadSourceJoinField As CampaignSearchRowBasic
        
        Private messagesJoinField As MessageSearchRowBasic
        
        Private messagesFromJoinField As MessageSearchRowBasic
        
        Private messagesToJoinField As MessageSearchRowBasic
        
        Private opportunityJoinField As OpportunitySearchRowBasic
        
        Private originatingLeadJoinField As OriginatingLeadSearchRowBasic
        
        ''' <summary>
        ''' parentCustomerJoin, subCustomerJoin and topLevelParentJoin hold the same type as this
        ''' row's own basic. Each is read from its own element, and none is computed from another.
        ''' topLevelParentJoin stays Nothing when its element is absent, even if parentCustomerJoin
        ''' is set.
        ''' </summary>
        Private parentCustomerJoinField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' partnerJoin is PartnerSearchRowBasic, the type PartnerSearchRow exposes as basic.
        ''' PartnerSearchRow in turn has a customerJoin of this row's basic type.
        ''' </summary>
        Private partnerJoinField As PartnerSearchRowBasic
        
        Private pricingJoinField As PricingSearchRowBasic
        
        ''' <summary>
        ''' purchasedItemJoin, upsellItemJoin and webSiteItemJoin all read ItemSearchRowBasic, each
        ''' from its own element.
        ''' </summary>
        Private purchasedItemJoinField As ItemSearchRowBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchRowBasic
        
        ''' <summary>
        ''' salesRepJoin and userJoin are both EmployeeSearchRowBasic and are read from separate
        ''' elements.
        ''' </summary>
        Private salesRepJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' subCustomerJoin holds a single CustomerSearchRowBasic, not a list, so this property
        ''' describes at most one sub-customer per row.
        ''' </summary>
        Private subCustomerJoinField As CustomerSearchRowBasic
        
        Private taskJoinField As TaskSearchRowBasic
        
        Private timeJoinField As TimeBillSearchRowBasic
        
        Private topLevelParentJoinField As CustomerSearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' upsellItemJoin sits between transactionJoin and userJoin, away from purchasedItemJoin
        ''' and webSiteItemJoin, so the three item elements are not written together.
        ''' </summary>
        Private upsellItemJoinField As ItemSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private webSiteCategoryJoinField As SiteCategorySearchRowBasic
        
        Private webSiteItemJoinField As ItemSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        ''' <summary>
        ''' basic holds the customer's own values. Its type matches parentCustomerJoin,
        ''' subCustomerJoin, topLevelParentJoin, attendeeCustomerJoin on CalendarEventSearchRow,
        ''' shopperJoin on FileSearchRow and customerJoin on PartnerSearchRow, so one routine can
        ''' format any of them.
        ''' </summary>
        Public Property basic() As CustomerSearchRowBasic
            Get
                ' Returns Nothing for a customer row whose response lacked a basic element, even
                ' when some joins are set.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property billingAccountJoin() As BillingAccountSearchRowBasic
            Get
                Return Me.billingAccountJoinField
            End Get
            Set
                Me.billingAccountJoinField = value
            End Set
        End Property
        
        Public Property billingScheduleJoin() As BillingScheduleSearchRowBasic
            Get
                Return Me.billingScheduleJoinField
            End Get
            Set
                Me.billingScheduleJoinField = value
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
        
        ''' <summary>
        ''' Returns the campaign part from campaignResponseJoin. A customer row with a
        ''' leadSourceJoin element and no campaignResponseJoin element returns Nothing here.
        ''' </summary>
        Public Property campaignResponseJoin() As CampaignSearchRowBasic
            Get
                Return Me.campaignResponseJoinField
            End Get
            Set
                Me.campaignResponseJoinField = value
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
        
        Public Property contactJoin() As ContactSearchRowBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = value
            End Set
        End Property
        
        Public Property contactPrimaryJoin() As ContactSearchRowBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                Me.contactPrimaryJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the calendar event's basic part. The attendee and other joins of an event belong
        ''' to CalendarEventSearchRow, which this property does not hold.
        ''' </summary>
        Public Property eventJoin() As CalendarEventSearchRowBasic
            Get
                Return Me.eventJoinField
            End Get
            Set
                Me.eventJoinField = value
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
        
        ''' <summary>
        ''' Returns the file part read from hostedPageJoin. With only a fileJoin element in the row,
        ''' this returns Nothing while fileJoin returns an object.
        ''' </summary>
        Public Property hostedPageJoin() As FileSearchRowBasic
            Get
                Return Me.hostedPageJoinField
            End Get
            Set
                Me.hostedPageJoinField = value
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
        
        ''' <summary>
        ''' leadSourceJoin is its own element, and assigning it leaves campaignResponseJoin
        ''' unchanged.
        ''' </summary>
        Public Property leadSourceJoin() As CampaignSearchRowBasic
            Get
                Return Me.leadSourceJoinField
            End Get
            Set
                Me.leadSourceJoinField = value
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
        
        Public Property messagesFromJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesFromJoinField
            End Get
            Set
                Me.messagesFromJoinField = value
            End Set
        End Property
        
        Public Property messagesToJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesToJoinField
            End Get
            Set
                Me.messagesToJoinField = value
            End Set
        End Property
        
        Public Property opportunityJoin() As OpportunitySearchRowBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = value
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
        
        ''' <summary>
        ''' Returns the parent customer part, or Nothing. It does not walk up the hierarchy; the
        ''' top-level parent has its own property further down.
        ''' </summary>
        Public Property parentCustomerJoin() As CustomerSearchRowBasic
            Get
                Return Me.parentCustomerJoinField
            End Get
            Set
                ' Assigning here does not update topLevelParentJoin or subCustomerJoin.
                Me.parentCustomerJoinField = value
            End Set
        End Property
        
        Public Property partnerJoin() As PartnerSearchRowBasic
            Get
                Return Me.partnerJoinField
            End Get
            Set
                ' Replaces the partner part of the customer row. The value is only the basic part,
                ' not a PartnerSearchRow with its own joins.
                Me.partnerJoinField = value
            End Set
        End Property
        
        Public Property pricingJoin() As PricingSearchRowBasic
            Get
                Return Me.pricingJoinField
            End Get
            Set
                Me.pricingJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the item read from purchasedItemJoin. A row with upsellItemJoin and
        ''' webSiteItemJoin elements but no purchasedItemJoin returns Nothing here.
        ''' </summary>
        Public Property purchasedItemJoin() As ItemSearchRowBasic
            Get
                Return Me.purchasedItemJoinField
            End Get
            Set
                Me.purchasedItemJoinField = value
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
        
        ''' <summary>
        ''' Returns the sales rep's employee part. For a row whose userJoin element is present but
        ''' salesRepJoin is absent, this returns Nothing.
        ''' </summary>
        Public Property salesRepJoin() As EmployeeSearchRowBasic
            Get
                Return Me.salesRepJoinField
            End Get
            Set
                Me.salesRepJoinField = value
            End Set
        End Property
        
        Public Property subCustomerJoin() As CustomerSearchRowBasic
            Get
                Return Me.subCustomerJoinField
            End Get
            Set
                Me.subCustomerJoinField = value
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
        
        Public Property timeJoin() As TimeBillSearchRowBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                Me.timeJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns Nothing when the top-level parent element is absent. No value is
        ''' taken from parentCustomerJoin.
        ''' </summary>
        Public Property topLevelParentJoin() As CustomerSearchRowBasic
            Get
                Return Me.topLevelParentJoinField
            End Get
            Set
                ' Setting topLevelParentJoin leaves parentCustomerJoin as it was, so code that
                ' keeps the two consistent must set both.
                Me.topLevelParentJoinField = value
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
        
        Public Property upsellItemJoin() As ItemSearchRowBasic
            Get
                Return Me.upsellItemJoinField
            End Get
            Set
                Me.upsellItemJoinField = value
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
        
        Public Property webSiteCategoryJoin() As SiteCategorySearchRowBasic
            Get
                Return Me.webSiteCategoryJoinField
            End Get
            Set
                Me.webSiteCategoryJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the item read from webSiteItemJoin. It is declared after webSiteCategoryJoin and
        ''' so is written after it.
        ''' </summary>
        Public Property webSiteItemJoin() As ItemSearchRowBasic
            Get
                Return Me.webSiteItemJoinField
            End Get
            Set
                Me.webSiteItemJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This row uses the same flattening as the other rows here: repeated customSearchJoin
        ''' siblings, and Nothing when none arrive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the stored array. For a customer row whose response held
                ' customSearchJoin elements X then Y, Length is 2, index 0 is X and index 1 is Y.
                Return Me.customSearchJoinField
            End Get
            Set
                ' The setter stores the array reference as given, with no copy and no check for
                ' Nothing.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
