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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class TransactionSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the transaction filters. XmlSerializer reads and writes this field only through
        ''' the public basic property below, under that property's name.
        ''' </summary>
        Private basicField As TransactionSearchBasic
        
        '''<remarks/>
        Public Property basic() As TransactionSearchBasic
            Get
                ' Gives Nothing until filters are assigned. XmlSerializer then leaves the basic
                ' element out of the serialized search.
                Return Me.basicField
            End Get
            Set
                ' The value is stored without any check, so assigning Nothing removes the basic
                ' criteria from this search.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class TransactionSearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class OpportunitySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the opportunity filters, read and written by XmlSerializer through the basic
        ''' property, as TransactionSearch does for transactions.
        ''' </summary>
        Private basicField As OpportunitySearchBasic
        
        '''<remarks/>
        Public Property basic() As OpportunitySearchBasic
            Get
                ' Nothing here means the serialized search carries no basic element.
                Return Me.basicField
            End Get
            Set
                ' Stored without any check; assigning Nothing clears the opportunity criteria.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class OpportunitySearchRow
        Inherits SearchRow
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class AccountingTransactionSearchRow
        Inherits SearchRow
    End Class
    
End Namespace
