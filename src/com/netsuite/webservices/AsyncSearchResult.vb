' Extends the inherited AsyncResult with one child element, a SearchResult, which XmlSerializer
' reads and writes through the public property.
Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AsyncSearchResult
        Inherits AsyncResult
        
        ''' <summary>
        ''' The element is placed in the core namespace, not in this class's messages namespace.
        ''' When the field is Nothing, no searchResult element is written.
        ''' </summary>
        Private searchResultField As SearchResult
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
        Public Property searchResult() As SearchResult
            Get
                Return Me.searchResultField
            End Get
            Set
                Me.searchResultField = Value
            End Set
        End Property
    End Class
    
End Namespace
