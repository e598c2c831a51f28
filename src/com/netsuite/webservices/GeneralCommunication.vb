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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_1.general.webservices.netsuite.com")>  _
    Partial Public Class MessageSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the basic criteria for a message search in the communication namespace. It is
        ''' serialized as a basic child element and left out entirely while Nothing.
        ''' </summary>
        Private basicField As MessageSearchBasic
        
        '''<remarks/>
        Public Property basic() As MessageSearchBasic
            Get
                ' Returns the stored criteria as is. The serializer calls this getter when it
                ' writes the request.
                Return Me.basicField
            End Get
            Set
                ' Overwrites any earlier criteria. Assigning Nothing removes the basic element
                ' from the next serialized search.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_1.general.webservices.netsuite.com")>  _
    Partial Public Class MessageSearchRow
        Inherits SearchRow
    End Class
    
End Namespace
