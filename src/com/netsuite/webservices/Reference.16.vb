' Defines the XML-serializable shapes for a custom record type's lists of tabs, sublists, forms,
' online forms, permissions and links, plus the localized title values nested inside a tab, all in
' one customization schema namespace. Each *List class pairs an array of child items with a
' replaceAll XML attribute that starts True; because its DefaultValue is also True, XmlSerializer
' writes that attribute only when it is False. A tab holds a LanguageValueList, which holds
' LanguageValue items, so a tab's per-locale titles travel inside the tab element. Value-type
' members that have a matching *Specified flag are written only when that flag is True, and
' callers must set the flag themselves.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    <DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomRecordTypeTabsList
        
        ''' <summary>
        ''' Each array item becomes its own tabs element directly inside this list's element, in
        ''' array order, with no wrapping element; when the array is Nothing or empty, no tabs
        ''' elements are written.
        ''' </summary>
        Private tabsField() As CustomRecordTypeTabs
        
        ''' <summary>
        ''' The initializer matches DefaultValue(true) on replaceAll. A new list therefore omits the
        ''' attribute on output, and a parsed list whose XML has no replaceAll attribute keeps True.
        ''' Only False ever reaches the XML.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("tabs")>  _
        Public Property tabs() As CustomRecordTypeTabs()
            Get
                ' The getter returns the stored array itself, so a caller that changes its
                ' elements changes what will be serialized.
                Return Me.tabsField
            End Get
            Set
                Me.tabsField = value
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
                ' Setting True here writes nothing, because it equals the declared default;
                ' setting False adds replaceAll="false".
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomRecordTypeTabs
        
        ''' <summary>
        ''' Written as a tabTitle child element and left out entirely when Nothing.
        ''' </summary>
        Private tabTitleField As String
        
        ''' <summary>
        ''' Written as a tabParent element using RecordRef's own schema type and left out when
        ''' Nothing.
        ''' </summary>
        Private tabParentField As RecordRef

        ''' <summary>
        ''' Holds the per-locale titles for this tab. Its property has no XmlElement attribute, so
        ''' the element name comes from the property name, tabTitleLanguageValueList.
        ''' </summary>
        Private tabTitleLanguageValueListField As LanguageValueList

        '''<remarks/>
        <DebuggerNonUserCodeAttribute()>
        Public Sub New()
            ' XmlSerializer needs a public parameterless constructor to create instances while
            ' reading XML; the other classes here without one get the implicit default
            ' constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property tabTitle() As String
            Get
                Return Me.tabTitleField
            End Get
            Set
                Me.tabTitleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tabParent() As RecordRef
            Get
                Return Me.tabParentField
            End Get
            Set
                Me.tabParentField = value
            End Set
        End Property

        Public Property tabTitleLanguageValueList() As LanguageValueList
            Get
                Return Me.tabTitleLanguageValueListField
            End Get
            Set(value As LanguageValueList)
                Me.tabTitleLanguageValueListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class LanguageValueList
        
        ''' <summary>
        ''' Each item becomes a repeated languageValue element inside this list, in array order;
        ''' Nothing writes none.
        ''' </summary>
        Private languageValueField() As LanguageValue
        
        ''' <summary>
        ''' This flag belongs to the nested list and is independent of the replaceAll flag on the
        ''' surrounding tabs list. It follows the same default rule: it is written only when False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("languageValue")>  _
        Public Property languageValue() As LanguageValue()
            Get
                Return Me.languageValueField
            End Get
            Set
                Me.languageValueField = value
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
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class LanguageValue
        
        ''' <summary>
        ''' Serialized only when localeSpecified is True. Assigning locale alone therefore sends
        ''' nothing, and reading XML that contains a locale element sets the flag to True.
        ''' </summary>
        Private localeField As Language
        
        ''' <summary>
        ''' Starts False, so a new LanguageValue omits locale until a caller sets localeSpecified to
        ''' True.
        ''' </summary>
        Private localeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as a value child element and left out when Nothing.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        <DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property locale() As Language
            Get
                Return Me.localeField
            End Get
            Set
                Me.localeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property localeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. The serializer finds it only through
                ' the locale + "Specified" naming pattern, so renaming either member breaks the
                ' pairing.
                Return Me.localeFieldSpecified
            End Get
            Set
                Me.localeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter the unqualified value is the implicit setter parameter, which
                ' shadows the property of the same name, so this line stores the incoming string
                ' rather than calling the property again.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordTypeSublistsList
        
        ''' <summary>
        ''' Each item becomes a repeated sublists element, with no wrapper; Nothing or an empty
        ''' array writes none.
        ''' </summary>
        Private sublistsField() As CustomRecordTypeSublists
        
        ''' <summary>
        ''' Same default rule as the other lists: True is omitted from the XML, and only False is
        ''' written.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("sublists")>  _
        Public Property sublists() As CustomRecordTypeSublists()
            Get
                Return Me.sublistsField
            End Get
            Set
                Me.sublistsField = value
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
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordTypeFormsList
        
        ''' <summary>
        ''' Each item becomes a repeated forms element inside this list, in array order.
        ''' </summary>
        Private formsField() As CustomRecordTypeForms
        
        ''' <summary>
        ''' Starts True and matches DefaultValue(true), so the replaceAll attribute appears only
        ''' after a caller sets it to False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("forms")>  _
        Public Property forms() As CustomRecordTypeForms()
            Get
                Return Me.formsField
            End Get
            Set
                Me.formsField = value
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
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordTypeForms
        
        ''' <summary>
        ''' A string, so it needs no Specified flag; it is written only when not Nothing.
        ''' </summary>
        Private formEditField As String
        
        Private formNameField As String
        
        ''' <summary>
        ''' As a Boolean it can never be Nothing, so formPrefSpecified alone decides output. For
        ''' example, formPref = True with formPrefSpecified = False still writes no formPref
        ''' element.
        ''' </summary>
        Private formPrefField As Boolean
        
        ''' <summary>
        ''' Starts False. It becomes True after deserializing XML that contains formPref, or when a
        ''' caller sets it.
        ''' </summary>
        Private formPrefFieldSpecified As Boolean
        
        '''<remarks/>
        <DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property formEdit() As String
            Get
                Return Me.formEditField
            End Get
            Set
                Me.formEditField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property formName() As String
            Get
                Return Me.formNameField
            End Get
            Set
                Me.formNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property formPref() As Boolean
            Get
                Return Me.formPrefField
            End Get
            Set
                Me.formPrefField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property formPrefSpecified() As Boolean
            Get
                ' Marked XmlIgnore above, so it never appears as XML itself. It is matched to
                ' formPref by its name.
                Return Me.formPrefFieldSpecified
            End Get
            Set
                Me.formPrefFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordTypeOnlineFormsList
        
        ''' <summary>
        ''' Each item becomes a repeated onlineForms element; Nothing or an empty array writes none.
        ''' </summary>
        Private onlineFormsField() As CustomRecordTypeOnlineForms
        
        ''' <summary>
        ''' Only False is written as the replaceAll attribute, because True equals the declared
        ''' default.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("onlineForms")>  _
        Public Property onlineForms() As CustomRecordTypeOnlineForms()
            Get
                Return Me.onlineFormsField
            End Get
            Set
                Me.onlineFormsField = value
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
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordTypeOnlineForms
        
        ''' <summary>
        ''' All three members of this class are strings with no Specified flags, and each is written
        ''' as an element only when not Nothing.
        ''' </summary>
        Private onlineFormNameField As String
        
        ''' <summary>
        ''' Held as a string rather than a Boolean, so whatever text is assigned is written as is.
        ''' </summary>
        Private isOnlineField As String
        
        Private templateNameField As String
        
        '''<remarks/>
        <DebuggerNonUserCodeAttribute()>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property onlineFormName() As String
            Get
                Return Me.onlineFormNameField
            End Get
            Set
                Me.onlineFormNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isOnline() As String
            Get
                Return Me.isOnlineField
            End Get
            Set
                Me.isOnlineField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property templateName() As String
            Get
                Return Me.templateNameField
            End Get
            Set
                Me.templateNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordTypePermissionsList
        
        ''' <summary>
        ''' Each item becomes a repeated permissions element directly inside this list.
        ''' </summary>
        Private permissionsField() As CustomRecordTypePermissions
        
        ''' <summary>
        ''' Starts True, and True is omitted on output. A caller must set it to False to put
        ''' replaceAll="false" in the XML.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("permissions")>  _
        Public Property permissions() As CustomRecordTypePermissions()
            Get
                Return Me.permissionsField
            End Get
            Set
                Me.permissionsField = value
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
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordTypeLinksList
        
        ''' <summary>
        ''' Each item becomes a repeated links element in array order; Nothing or an empty array
        ''' writes none.
        ''' </summary>
        Private linksField() As CustomRecordTypeLinks
        
        ''' <summary>
        ''' Same replaceAll default as every list here: initialized True, omitted while True, and
        ''' written only as False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("links")>  _
        Public Property links() As CustomRecordTypeLinks()
            Get
                Return Me.linksField
            End Get
            Set
                Me.linksField = value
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
                ' Assigning True restores the state in which the attribute is left out of the
                ' serialized list.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
End Namespace
