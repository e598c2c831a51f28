' Defines a message record and its attachment list as XmlSerializer data classes. Message extends
' Record with author, recipient and related-record references, text fields, dates and flags. Each
' Date or Boolean member carries an XmlIgnore'd Specified flag, which decides whether the element
' is written and records whether it was read. Reference-typed members are simply omitted when
' Nothing. The internal and external identifiers are written as XML attributes rather than
' elements. Attachments sit in MessageMediaItemList, whose replaceAll attribute starts as true in
' the constructor and is also declared true as its serializer default.
Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_1.general.webservices.netsuite.com")>  _
    Public Class Message
        Inherits Record
        
        Private authorField As RecordRef
        
        Private recipientField As RecordRef
        
        ''' <summary>
        ''' cc and bcc are single strings; nothing here splits or checks their content.
        ''' </summary>
        Private ccField As String
        
        Private bccField As String
        
        ''' <summary>
        ''' A Date defaults to its minimum value, so an unset date looks like a real one. The
        ''' serializer relies on messageDateSpecified to decide whether to write it.
        ''' </summary>
        Private messageDateField As Date
        
        Private messageDateFieldSpecified As Boolean
        
        Private recordNameField As String
        
        Private recordTypeNameField As String
        
        Private subjectField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' False is both the default and a real answer, so emailedSpecified must be True for an
        ''' explicit False to be sent.
        ''' </summary>
        Private emailedField As Boolean
        
        Private emailedFieldSpecified As Boolean
        
        Private activityField As RecordRef
        
        ''' <summary>
        ''' Setting compressAttachments to True without also setting compressAttachmentsSpecified
        ''' leaves the XML output unchanged.
        ''' </summary>
        Private compressAttachmentsField As Boolean
        
        Private compressAttachmentsFieldSpecified As Boolean
        
        Private incomingField As Boolean
        
        ''' <summary>
        ''' Each Specified setter only changes the flag, and nothing keeps the flag in step with its
        ''' value, so the caller must set both.
        ''' </summary>
        Private incomingFieldSpecified As Boolean
        
        ''' <summary>
        ''' When the element is absent on read, this holds the Date minimum and its flag is False.
        ''' Check the flag before relying on the value.
        ''' </summary>
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private transactionField As RecordRef
        
        ''' <summary>
        ''' A Nothing list omits the whole mediaItemList element. A non-Nothing list is written, and
        ''' its replaceAll attribute appears only when it is False.
        ''' </summary>
        Private mediaItemListField As MessageMediaItemList
        
        ''' <summary>
        ''' Unlike messageDate, this is a String. The serializer passes its text through without
        ''' parsing it, and no Specified flag is needed.
        ''' </summary>
        Private dateTimeField As String
        
        ''' <summary>
        ''' Written as an attribute on the message element; a Nothing value omits the attribute.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Neither identifier property checks the other, so either, both or none may be set.
        ''' </summary>
        Private externalIdField As String
        
        '''<remarks/>
        Public Property author() As RecordRef
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recipient() As RecordRef
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cc() As String
            Get
                Return Me.ccField
            End Get
            Set
                Me.ccField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bcc() As String
            Get
                Return Me.bccField
            End Get
            Set
                Me.bccField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messageDate() As Date
            Get
                Return Me.messageDateField
            End Get
            Set
                Me.messageDateField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageDateSpecified() As Boolean
            Get
                Return Me.messageDateFieldSpecified
            End Get
            Set
                Me.messageDateFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recordName() As String
            Get
                Return Me.recordNameField
            End Get
            Set
                Me.recordNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recordTypeName() As String
            Get
                Return Me.recordTypeNameField
            End Get
            Set
                Me.recordTypeNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property emailed() As Boolean
            Get
                Return Me.emailedField
            End Get
            Set
                Me.emailedField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emailedSpecified() As Boolean
            Get
                Return Me.emailedFieldSpecified
            End Get
            Set
                Me.emailedFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property activity() As RecordRef
            Get
                Return Me.activityField
            End Get
            Set
                Me.activityField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property compressAttachments() As Boolean
            Get
                Return Me.compressAttachmentsField
            End Get
            Set
                Me.compressAttachmentsField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property compressAttachmentsSpecified() As Boolean
            Get
                Return Me.compressAttachmentsFieldSpecified
            End Get
            Set
                Me.compressAttachmentsFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property incoming() As Boolean
            Get
                Return Me.incomingField
            End Get
            Set
                Me.incomingField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property incomingSpecified() As Boolean
            Get
                Return Me.incomingFieldSpecified
            End Get
            Set
                Me.incomingFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transaction() As RecordRef
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mediaItemList() As MessageMediaItemList
            Get
                Return Me.mediaItemListField
            End Get
            Set
                Me.mediaItemListField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dateTime() As String
            Get
                Return Me.dateTimeField
            End Get
            Set
                Me.dateTimeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs the attachment files with a single replaceAll attribute on the same element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_1.general.webservices.netsuite.com")>  _
    Public Class MessageMediaItemList
        
        ''' <summary>
        ''' A named XmlElement on an array writes each File as its own mediaItem element directly
        ''' inside the list, with no extra wrapper. A Nothing or empty array writes none.
        ''' </summary>
        Private mediaItemField() As File
        
        ''' <summary>
        ''' DefaultValue(true) makes the serializer skip this attribute whenever it is True, so only
        ''' False ever appears in the XML. When the attribute is absent on read, the constructor's
        ''' True stays in place.
        ''' </summary>
        Private replaceAllField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("mediaItem")>  _
        Public Property mediaItem() As File()
            Get
                Return Me.mediaItemField
            End Get
            Set
                Me.mediaItemField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = Value
            End Set
        End Property
        
        Public Sub New()
            MyBase.New
            ' Starting at True keeps the field in line with the DefaultValue attribute. If it were
            ' left at the Boolean default of False, a new list would write replaceAll as false
            ' without being asked to.
            Me.replaceAllField = true
        End Sub
    End Class
    
End Namespace
