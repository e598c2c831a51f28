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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class TimeEntrySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds employee-transaction types for XML serialization. TimeEntrySearch extends the
        ''' SearchRecord base with a TimeEntrySearchBasic criteria object under the basic element,
        ''' TimeBillSearchRow extends SearchRow, and TimeBillTimeType maps each member to the XML
        ''' token in its XmlEnum attribute. The classes hold data only, and the serializer reads and
        ''' writes them through their property accessors in no required order.
        ''' </summary>
        Private basicField As TimeEntrySearchBasic
        
        '''<remarks/>
        Public Property basic() As TimeEntrySearchBasic
            Get
                ' Nothing until a caller or the serializer assigns it; a Nothing value means no
                ' basic element is written.
                Return Me.basicField
            End Get
            Set
                ' Stores the reference itself, so later edits to the assigned TimeEntrySearchBasic
                ' object show up when this search is serialized.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class TimeBillSearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ExpenseReportExpense
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.employees_2016_1.transactions.webservices.netsuite.com")>  _
    Public Enum TimeBillTimeType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_actualTime")>  _
        _actualTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_allocatedTime")>  _
        _allocatedTime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_plannedTime")>  _
        _plannedTime
    End Enum
    
End Namespace
