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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com")>  _
    Partial Public Class SessionResponse
        
        ''' <summary>
        ''' Defines the XML-serializable message and SOAP header types of the messages namespace.
        ''' SessionResponse carries a Status that is read or written as a core-namespace element,
        ''' while ApplicationInfo, PartnerInfo, DocumentInfo, Preferences and SearchPreferences
        ''' derive from SoapHeader, so they travel as SOAP headers named by their XmlRoot
        ''' attributes. XmlSerializer drives every class through public properties that only read or
        ''' write one private backing field each, so no member calls another and no call order is
        ''' imposed. Value-typed options pair with an XmlIgnore'd Specified flag that decides
        ''' whether their element is written at all.
        ''' </summary>
        Private statusField As Status
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
        Public Property status() As Status
            Get
                ' Returns whatever the serializer or caller last stored; it stays Nothing when a
                ' response carried no status element.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("applicationInfo", [Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Partial Public Class ApplicationInfo
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' A Nothing value makes XmlSerializer leave the applicationId element out of the header
        ''' entirely, rather than send an empty element.
        ''' </summary>
        Private applicationIdField As String
        
        '''<remarks/>
        Public Property applicationId() As String
            Get
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("partnerInfo", [Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Partial Public Class PartnerInfo
        Inherits System.Web.Services.Protocols.SoapHeader
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("documentInfo", [Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Partial Public Class DocumentInfo
        Inherits System.Web.Services.Protocols.SoapHeader
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("preferences", [Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Partial Public Class Preferences
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Being a Boolean, this can never be Nothing, so False alone cannot mean "not sent";
        ''' warningAsErrorFieldSpecified carries that instead.
        ''' </summary>
        Private warningAsErrorField As Boolean
        
        ''' <summary>
        ''' XmlSerializer recognises the memberSpecified naming pattern: warningAsError is written
        ''' only while this is True. For example, warningAsError = True with this left False writes
        ''' no element at all.
        ''' </summary>
        Private warningAsErrorFieldSpecified As Boolean
        
        Private ignoreReadOnlyFieldsField As Boolean
        
        Private ignoreReadOnlyFieldsFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property warningAsError() As Boolean
            Get
                Return Me.warningAsErrorField
            End Get
            Set
                ' Assigning the value does not touch the Specified flag, so callers must also set
                ' warningAsErrorSpecified = True for the value to reach the header.
                Me.warningAsErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property warningAsErrorSpecified() As Boolean
            Get
                ' On deserialization the serializer sets this True when the element was present,
                ' which separates an explicit False from an absent element.
                Return Me.warningAsErrorFieldSpecified
            End Get
            Set
                Me.warningAsErrorFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ignoreReadOnlyFields() As Boolean
            Get
                ' Follows the same pairing as warningAsError: the value is sent only while
                ' ignoreReadOnlyFieldsSpecified is True.
                Return Me.ignoreReadOnlyFieldsField
            End Get
            Set
                Me.ignoreReadOnlyFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ignoreReadOnlyFieldsSpecified() As Boolean
            Get
                Return Me.ignoreReadOnlyFieldsFieldSpecified
            End Get
            Set
                ' Leaving this False keeps ignoreReadOnlyFields out of the header, whatever the
                ' stored Boolean is.
                Me.ignoreReadOnlyFieldsFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("searchPreferences", [Namespace]:="urn:messages_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Partial Public Class SearchPreferences
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' When a header without bodyFieldsOnly is deserialized, nothing is assigned here, so this
        ''' initializer is what leaves the value True; keep it equal to the DefaultValue attribute.
        ''' </summary>
        Private bodyFieldsOnlyField As Boolean = true
        
        ''' <summary>
        ''' An Integer defaults to 0, so without the Specified flag there would be no way to tell an
        ''' unset page size from a requested size of 0.
        ''' </summary>
        Private pageSizeField As Integer
        
        ''' <summary>
        ''' Example: pageSize = 50 with this flag set to True writes a pageSize element of 50; with
        ''' the flag False, nothing is written and 50 stays local.
        ''' </summary>
        Private pageSizeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts True, the service default. Being equal to the DefaultValue it is then left out of
        ''' the header, so only False is ever written.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property bodyFieldsOnly() As Boolean
            Get
                Return Me.bodyFieldsOnlyField
            End Get
            Set
                Me.bodyFieldsOnlyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                ' Setting pageSize leaves pageSizeSpecified unchanged, so both must be set
                ' together.
                Me.pageSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageSizeSpecified() As Boolean
            Get
                Return Me.pageSizeFieldSpecified
            End Get
            Set
                ' The serializer sets this True when it reads a pageSize element back, so False
                ' after reading means the element was absent and pageSize is just 0.
                Me.pageSizeFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
