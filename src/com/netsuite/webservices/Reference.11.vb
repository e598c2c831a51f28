' Plain data classes that XmlSerializer maps to and from XML in the support-lists schema
' namespace. They cover topic records, support case priority, issue and origin records, and the
' list wrappers and row types these records hold. Each class only stores values in private fields
' behind pass-through properties, so all serialization behaviour comes from the attributes. List
' wrappers pair a flat repeated element with a replaceAll attribute. Optional value-type members
' pair a value with a hidden Specified flag that decides whether the element is written at all.
' Links to other records are held as RecordRef values rather than nested records.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Every class here carries the same three attributes. DebuggerStepThrough makes the debugger
    ''' step over the trivial accessors, and DesignerCategory("code") keeps Visual Studio opening
    ''' the file in code view. XmlType places the type in the schema namespace, so XmlSerializer
    ''' qualifies its elements with that namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class IssueVersionList

        ''' <summary>
        ''' Holds the rows of the list. Nothing and an empty array both serialize to no issueVersion
        ''' elements at all.
        ''' </summary>
        Private issueVersionField() As IssueVersion

        ''' <summary>
        ''' The field starts at True, so reading a message that has no replaceAll attribute leaves
        ''' it True. This matches the DefaultValue declared on the property.
        ''' </summary>
        Private replaceAllField As Boolean = True

        ''' <summary>
        ''' XmlElement on an array property writes each item as its own issueVersion element
        ''' directly inside the list element, with no wrapping array element. Two versions give two
        ''' sibling issueVersion elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("issueVersion")>  _
        Public Property issueVersion() As IssueVersion()
            Get
                Return Me.issueVersionField
            End Get
            Set
                Me.issueVersionField = value
            End Set
        End Property

        ''' <summary>
        ''' DefaultValue(True) makes XmlSerializer leave the attribute out whenever the value is
        ''' True, so only replaceAll="false" ever appears in output. Because the field also starts
        ''' at True, a written-then-read object keeps the same value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(True)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class IssueVersion

        ''' <summary>
        ''' A Boolean cannot be Nothing, so it cannot signal "not sent" by itself.
        ''' primaryFieldSpecified carries that information instead.
        ''' </summary>
        Private primaryField As Boolean

        ''' <summary>
        ''' The serializer checks this flag before writing primary. With primary = True but the flag
        ''' False, the primary element is left out entirely.
        ''' </summary>
        Private primaryFieldSpecified As Boolean

        Private versionField As RecordRef

        Private buildField As RecordRef

        ''' <summary>
        ''' Only has an effect on output when primarySpecified is also set to True.
        ''' </summary>
        Public Property primary() As Boolean
            Get
                Return Me.primaryField
            End Get
            Set
                Me.primaryField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still reads it when
        ''' writing and sets it to True when a primary element is read, so callers building a
        ''' request must set both properties together.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property primarySpecified() As Boolean
            Get
                Return Me.primaryFieldSpecified
            End Get
            Set
                Me.primaryFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' version and build are references to other records, not embedded copies. Leaving either
        ''' one Nothing omits its element.
        ''' </summary>
        Public Property version() As RecordRef
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property

        Public Property build() As RecordRef
            Get
                Return Me.buildField
            End Get
            Set
                Me.buildField = value
            End Set
        End Property

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class IssueRelatedIssuesList

        ''' <summary>
        ''' Same list shape as IssueVersionList: items repeat as sibling issueRelatedIssues
        ''' elements, and an empty or Nothing array writes none.
        ''' </summary>
        Private issueRelatedIssuesField() As IssueRelatedIssues

        ''' <summary>
        ''' Initialised to True to agree with the DefaultValue on replaceAll, so a missing attribute
        ''' and a True value mean the same thing.
        ''' </summary>
        Private replaceAllField As Boolean = True

        <System.Xml.Serialization.XmlElementAttribute("issueRelatedIssues")>  _
        Public Property issueRelatedIssues() As IssueRelatedIssues()
            Get
                Return Me.issueRelatedIssuesField
            End Get
            Set
                Me.issueRelatedIssuesField = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when False, because DefaultValue(True) suppresses the default.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(True)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A topic record that can point to a parent topic through a RecordRef and carries its linked
    ''' solutions in a nested list. As a subclass of Record it can be passed anywhere a Record is
    ''' expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class Topic
        Inherits Record

        ''' <summary>
        ''' String members stay Nothing until assigned, and XmlSerializer writes no element for a
        ''' Nothing string.
        ''' </summary>
        Private titleField As String

        Private parentTopicField As RecordRef

        Private descriptionField As String

        ''' <summary>
        ''' Defaults to False, but that False is only sent when isInactiveSpecified is True.
        ''' </summary>
        Private isInactiveField As Boolean

        ''' <summary>
        ''' Backs isInactiveSpecified. Without it, isInactive could not be distinguished from an
        ''' untouched False.
        ''' </summary>
        Private isInactiveFieldSpecified As Boolean

        Private longDescriptionField As String

        ''' <summary>
        ''' Nested list wrapper. Its replaceAll flag is written on the solutionList element itself,
        ''' not on each solution row.
        ''' </summary>
        Private solutionListField As TopicSolutionList

        Private internalIdField As String

        Private externalIdField As String

        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property

        Public Property parentTopic() As RecordRef
            Get
                Return Me.parentTopicField
            End Get
            Set
                Me.parentTopicField = value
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
        ''' Hidden from the XML by XmlIgnore. Set it to True together with isInactive, because
        ''' otherwise even isInactive = True is not sent.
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

        Public Property longDescription() As String
            Get
                Return Me.longDescriptionField
            End Get
            Set
                Me.longDescriptionField = value
            End Set
        End Property

        Public Property solutionList() As TopicSolutionList
            Get
                Return Me.solutionListField
            End Get
            Set
                Me.solutionListField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute of the record element rather than as a child element. A Nothing
        ''' value leaves the attribute out.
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
        ''' Also an attribute, so it sits beside internalId on the record element. Both can be
        ''' present at once.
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

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class TopicSolutionList

        ''' <summary>
        ''' Each entry is serialized as a repeated solution element under solutionList.
        ''' </summary>
        Private solutionField() As TopicSolution

        ''' <summary>
        ''' Starts True so that omitting the attribute and sending True round-trip to the same
        ''' value.
        ''' </summary>
        Private replaceAllField As Boolean = True

        <System.Xml.Serialization.XmlElementAttribute("solution")>  _
        Public Property solution() As TopicSolution()
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
            End Set
        End Property

        ''' <summary>
        ''' Only replaceAll="false" is ever written, because True is the declared default.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(True)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One row of TopicSolutionList, pairing a solution reference with a message string. Either
    ''' member may be Nothing, in which case its element is omitted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class TopicSolution

        ''' <summary>
        ''' Reference to the solution record. The serializer writes whatever RecordRef holds and
        ''' does no lookup.
        ''' </summary>
        Private solutionField As RecordRef

        Private messageField As String

        Public Property solution() As RecordRef
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
            End Set
        End Property

        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' List wrapper of SolutionTopics rows. Each row is written as a topics element, and the list
    ''' follows the same replaceAll rules as the other wrappers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SolutionTopicsList

        Private topicsField() As SolutionTopics

        ''' <summary>
        ''' Defaults to True in step with the DefaultValue attribute on replaceAll.
        ''' </summary>
        Private replaceAllField As Boolean = True

        ''' <summary>
        ''' The element name "topics" is applied to each individual row, not to a container, so the
        ''' XML holds one topics element per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("topics")>  _
        Public Property topics() As SolutionTopics()
            Get
                Return Me.topicsField
            End Get
            Set
                Me.topicsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(True)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A single-member row holding only a topic reference. If topic is Nothing the row serializes
    ''' as an empty topics element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SolutionTopics

        Private topicField As RecordRef

        Public Property topic() As RecordRef
            Get
                Return Me.topicField
            End Get
            Set
                Me.topicField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' List wrapper whose rows are written as repeated solutions elements, with replaceAll handled
    ''' as in the other lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SolutionsList

        Private solutionsField() As Solutions

        ''' <summary>
        ''' True initial value keeps an absent attribute equal to the DefaultValue.
        ''' </summary>
        Private replaceAllField As Boolean = True

        <System.Xml.Serialization.XmlElementAttribute("solutions")>  _
        Public Property solutions() As Solutions()
            Get
                Return Me.solutionsField
            End Get
            Set
                Me.solutionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(True)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same members as TopicSolution but a separate XML type. XmlSerializer treats the two as
    ''' unrelated, so an instance of one cannot be assigned where the other is declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class Solutions

        Private solutionField As RecordRef

        ''' <summary>
        ''' Free text sent alongside the solution reference. Nothing omits the element.
        ''' </summary>
        Private messageField As String

        Public Property solution() As RecordRef
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
            End Set
        End Property

        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A record with a name, a description and an inactive flag. It also holds an insertBefore
    ''' reference that is serialized like any other RecordRef element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SupportCasePriority
        Inherits Record

        Private nameField As String

        ''' <summary>
        ''' Omitted from the XML when Nothing. No ordering is applied by this class; the value is
        ''' only stored and serialized.
        ''' </summary>
        Private insertBeforeField As RecordRef

        Private descriptionField As String

        ''' <summary>
        ''' Sent only when isInactiveSpecified is True, so a plain False default never reaches the
        ''' wire unless flagged.
        ''' </summary>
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

        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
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
        ''' Hidden flag that gates isInactive. The serializer sets it when the element is present in
        ''' incoming XML.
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
        ''' internalId and externalId are attributes on the record element. Either may be Nothing,
        ''' which omits it.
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
    ''' Member-for-member identical to SupportCasePriority but a distinct XML type name. An edit to
    ''' one of these record classes does not carry over to the others and must be repeated by hand
    ''' if they are meant to stay alike.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseIssue
        Inherits Record

        Private nameField As String

        Private insertBeforeField As RecordRef

        Private descriptionField As String

        Private isInactiveField As Boolean

        ''' <summary>
        ''' Gates whether isInactive is written, as in the other records.
        ''' </summary>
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

        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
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
        ''' Must be set to True for isInactive to appear in output.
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
        ''' Serialized as an attribute rather than a child element.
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
    ''' Third record with the same shape as the priority and issue records. It is kept as its own
    ''' type so XmlSerializer emits and expects its own type name in the namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:support_2016_1.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseOrigin
        Inherits Record

        Private nameField As String

        ''' <summary>
        ''' Reference that is written only when not Nothing.
        ''' </summary>
        Private insertBeforeField As RecordRef

        Private descriptionField As String

        Private isInactiveField As Boolean

        ''' <summary>
        ''' Tracks whether isInactive was set or received, separately from its Boolean value.
        ''' </summary>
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

        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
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
        ''' Not serialized itself. It decides whether the isInactive element is written and is set
        ''' to True when that element is read.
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
        ''' An attribute like internalId. A Nothing value leaves it off the element.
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

End Namespace
