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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class SupportCaseSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Typed SupportCaseSearchBasic, which declares no criteria members of its own. Whatever it
        ''' serializes comes from its SearchRecordBasic base.
        ''' </summary>
        Private basicField As SupportCaseSearchBasic
        
        '''<remarks/>
        Public Property basic() As SupportCaseSearchBasic
            Get
                ' Returns the stored instance, not a copy, so callers can change its contents in
                ' place before serializing.
                Return Me.basicField
            End Get
            Set
                ' Replaces the previous criteria. Nothing removes the basic element from the
                ' serialized support case search.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class SupportCaseSearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class IssueRelatedIssues
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Partial Public Class SupportCaseSolutions
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.support_2016_1.lists.webservices.netsuite.com")>  _
    Public Enum SupportCaseStatusStage
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_closed")>  _
        _closed
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_escalated")>  _
        _escalated
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_open")>  _
        _open
    End Enum
    
End Namespace
