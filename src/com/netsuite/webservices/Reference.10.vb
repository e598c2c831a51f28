' Plain XML-serializable data holders that .NET XmlSerializer converts to and from SOAP message
' elements: one demand-plan entry with a quantity and weekday, plus three types extending Record,
' namely a file-cabinet folder, a job status and a job type. Each property only reads or writes
' its private backing field, with no validation or side effects, so all behaviour comes from the
' serialization attributes. Value-type members paired with a Specified flag are written only when
' that flag is True. Reference-type members are omitted when Nothing, and internalId and
' externalId travel as XML attributes rather than child elements.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' XmlType places this class in the demand-planning transactions namespace. DebuggerStepThrough
    ''' makes the debugger step over these accessors, and DesignerCategory("code") makes the
    ''' designer open the class as code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Public Class PeriodDemandPlan
        
        ''' <summary>
        ''' quantity has no Specified companion, so it is always written, and a plan built without
        ''' setting it sends 0.
        ''' </summary>
        Private quantityField As Double
        
        ''' <summary>
        ''' Until a value is set, this holds the enum's zero value, which is sent only if
        ''' dayOfTheWeekSpecified is True.
        ''' </summary>
        Private dayOfTheWeekField As DayOfTheWeek
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with dayOfTheWeek by the Xxx/XxxSpecified naming rule. On
        ''' deserialization it is set True when the element was present, so callers can tell a
        ''' received value from the default.
        ''' </summary>
        Private dayOfTheWeekFieldSpecified As Boolean
        
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property dayOfTheWeek() As DayOfTheWeek
            Get
                Return Me.dayOfTheWeekField
            End Get
            Set
                Me.dayOfTheWeekField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. For example, setting dayOfTheWeek alone
        ''' leaves this False and no dayOfTheWeek element is emitted; the caller must also set this
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dayOfTheWeekSpecified() As Boolean
            Get
                Return Me.dayOfTheWeekFieldSpecified
            End Get
            Set
                Me.dayOfTheWeekFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Folder record in the file-cabinet namespace; each of its Boolean members and the folderType
    ''' enum needs its Specified flag set to be sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:filecabinet_2016_1.documents.webservices.netsuite.com")>  _
    Public Class Folder
        Inherits Record
        
        Private nameField As String
        
        ''' <summary>
        ''' RecordRef members (department, group, parent, class, location and subsidiary) are left
        ''' out of the XML while Nothing, so they need no flag.
        ''' </summary>
        Private departmentField As RecordRef
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Boolean False is also the default value, so the companion flag is the only way to tell
        ''' an explicit False from a value that was never set.
        ''' </summary>
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private isPrivateField As Boolean
        
        Private isPrivateFieldSpecified As Boolean
        
        Private bundleableField As Boolean
        
        Private bundleableFieldSpecified As Boolean
        
        Private hideInBundleField As Boolean
        
        Private hideInBundleFieldSpecified As Boolean
        
        Private isOnlineField As Boolean
        
        Private isOnlineFieldSpecified As Boolean
        
        Private groupField As RecordRef
        
        Private parentField As RecordRef
        
        Private folderTypeField As FolderFolderType
        
        Private folderTypeFieldSpecified As Boolean
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private subsidiaryField As RecordRef
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, isInactive = False with isInactiveSpecified = True sends the element with
        ''' false. With the flag False nothing is sent, whatever isInactive holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        Public Property isPrivate() As Boolean
            Get
                Return Me.isPrivateField
            End Get
            Set
                Me.isPrivateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isPrivateSpecified() As Boolean
            Get
                Return Me.isPrivateFieldSpecified
            End Get
            Set
                Me.isPrivateFieldSpecified = value
            End Set
        End Property
        
        Public Property bundleable() As Boolean
            Get
                Return Me.bundleableField
            End Get
            Set
                Me.bundleableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' bundleable, hideInBundle and isOnline follow the same pairing, so setting any of them
        ''' without its flag has no effect on the outgoing XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bundleableSpecified() As Boolean
            Get
                Return Me.bundleableFieldSpecified
            End Get
            Set
                Me.bundleableFieldSpecified = value
            End Set
        End Property
        
        Public Property hideInBundle() As Boolean
            Get
                Return Me.hideInBundleField
            End Get
            Set
                Me.hideInBundleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hideInBundleSpecified() As Boolean
            Get
                Return Me.hideInBundleFieldSpecified
            End Get
            Set
                Me.hideInBundleFieldSpecified = value
            End Set
        End Property
        
        Public Property isOnline() As Boolean
            Get
                Return Me.isOnlineField
            End Get
            Set
                Me.isOnlineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isOnlineSpecified() As Boolean
            Get
                Return Me.isOnlineFieldSpecified
            End Get
            Set
                Me.isOnlineFieldSpecified = value
            End Set
        End Property
        
        Public Property group() As RecordRef
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        Public Property parent() As RecordRef
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same pattern applies to an enum: folderType is written only when folderTypeSpecified
        ''' is True, otherwise its zero value stays local.
        ''' </summary>
        Public Property folderType() As FolderFolderType
            Get
                Return Me.folderTypeField
            End Get
            Set
                Me.folderTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property folderTypeSpecified() As Boolean
            Get
                Return Me.folderTypeFieldSpecified
            End Get
            Set
                Me.folderTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets escape the VB keyword Class; the serialized element name is still class, taken
        ''' from the property name.
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute writes internalId as an attribute on the folder's element rather than as a
        ''' child element, and a Nothing value is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' externalId is written as an attribute in the same way; the two ids are independent, and
        ''' either, both or neither may be set.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Job status record in the relationships lists namespace. Only isInactive carries a Specified
    ''' flag, while name and description are sent whenever they are not Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Public Class JobStatus
        Inherits Record
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' isInactive is sent only together with isInactiveSpecified = True; on deserialization the
        ''' flag shows whether the element arrived.
        ''' </summary>
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' As on Folder, both ids are serialized as attributes of the record element rather than as
        ''' child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Job type record in the same namespace as JobStatus; it has a parent reference where
    ''' JobStatus has a description.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:relationships_2016_1.lists.webservices.netsuite.com")>  _
    Public Class JobType
        Inherits Record
        
        Private nameField As String
        
        ''' <summary>
        ''' parent is omitted while Nothing, so a job type sent without it carries no parent
        ''' element.
        ''' </summary>
        Private parentField As RecordRef
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property parent() As RecordRef
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside isInactive for that value to reach the XML; left False, the
        ''' element is skipped even when isInactive is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' internalId and externalId again serialize as attributes, and each is dropped from the
        ''' output while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
End Namespace
