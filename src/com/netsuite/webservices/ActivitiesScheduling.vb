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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class CalendarEventSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the basic criteria object for a calendar-event search. XmlSerializer writes it as
        ''' a child element named basic in the scheduling namespace declared on the class. While the
        ''' field is Nothing, which is its state after construction, no basic element is written at
        ''' all.
        ''' </summary>
        Private basicField As CalendarEventSearchBasic
        
        '''<remarks/>
        Public Property basic() As CalendarEventSearchBasic
            Get
                ' XmlSerializer reads this getter when it builds the outgoing search. Whatever is
                ' stored at send time decides whether a basic element appears.
                Return Me.basicField
            End Get
            Set
                ' Nothing is validated here. Assigning Nothing clears the criteria, and the search
                ' then serializes with no basic element.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class ProjectTaskSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' This field follows the same pattern as the calendar-event search but is typed to
        ''' ProjectTaskSearchBasic. The XmlType namespace on this class, not the one of
        ''' SearchRecord, qualifies the element.
        ''' </summary>
        Private basicField As ProjectTaskSearchBasic
        
        '''<remarks/>
        Public Property basic() As ProjectTaskSearchBasic
            Get
                ' Returns the stored criteria unchanged. Nothing here combines it with criteria
                ' held by the base SearchRecord.
                Return Me.basicField
            End Get
            Set
                ' Replaces any earlier criteria outright. Setting it twice keeps only the last
                ' value.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class TaskSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' This field holds the basic criteria for a task search. An unset field means the request
        ''' carries no basic element, so callers must assign it before serialization for any
        ''' criteria to be sent.
        ''' </summary>
        Private basicField As TaskSearchBasic
        
        '''<remarks/>
        Public Property basic() As TaskSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Accepts any TaskSearchBasic instance or Nothing. No check is made here on which
                ' criteria it contains.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class PhoneCallSearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class ProjectTaskSearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class TaskSearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Partial Public Class CalendarEventAttendee
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Public Enum ResourceAllocationAllocationUnit
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_hours")>  _
        _hours
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_percentOfTime")>  _
        _percentOfTime
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2016_1.activities.webservices.netsuite.com")>  _
    Public Enum ResourceAllocationApprovalStatus
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_approved")>  _
        _approved
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_pendingApproval")>  _
        _pendingApproval
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_rejected")>  _
        _rejected
    End Enum
    
End Namespace
