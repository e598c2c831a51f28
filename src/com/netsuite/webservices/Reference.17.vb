' Declares plain data classes that the .NET XmlSerializer maps to and from elements of one
' customization schema namespace. They cover a custom list record with its values and
' translations, plus the link, manager, child, parent, translation and field structures used for
' custom record types. No class holds logic: each property only reads or writes its private
' backing field, so all behaviour comes from the serialization attributes. Collection wrappers
' pair an item array with a replaceAll attribute. Boolean, Long and Language members pair with a
' Specified flag that decides whether the serializer writes them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps the designer from opening the class as a component surface.
    ''' XmlType binds the class to the customization namespace URI; changing that URI changes the
    ''' qualified names the serializer reads and writes, so XML in the old namespace would no longer
    ''' bind to this class. The same three attributes recur on every class below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeLinks
        
        ''' <summary>
        ''' Reference-typed members like this RecordRef start as Nothing, and the serializer writes
        ''' no element for a Nothing member, so an unset link center is absent from the XML rather
        ''' than sent as an empty element.
        ''' </summary>
        Private linkCenterField As RecordRef
        
        Private linkSectionField As RecordRef
        
        ''' <summary>
        ''' A Nothing label is omitted the same way, whereas an empty string is written as an empty
        ''' element, so Nothing and "" are not interchangeable on the wire.
        ''' </summary>
        Private linkLabelField As String
        
        '''<remarks/>
        Public Property linkCenter() As RecordRef
            Get
                Return Me.linkCenterField
            End Get
            Set
                Me.linkCenterField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkSection() As RecordRef
            Get
                Return Me.linkSectionField
            End Get
            Set
                Me.linkSectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkLabel() As String
            Get
                Return Me.linkLabelField
            End Get
            Set
                Me.linkLabelField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeManagersList
        
        ''' <summary>
        ''' XmlElement("managers") on an array makes each item a sibling managers element with no
        ''' wrapping element around them. A Nothing array and an empty array both produce no
        ''' elements. On read, the array is built from however many siblings appear, so three
        ''' managers elements give a length-3 array.
        ''' </summary>
        Private managersField() As CustomRecordTypeManagers
        
        ''' <summary>
        ''' Initialised to True to match DefaultValueAttribute(True) on the property. The serializer
        ''' omits an attribute whose value equals its declared default, so True is never written and
        ''' only replaceAll="false" appears; on read, a missing attribute leaves this initial True
        ''' in place. If the initializer and the default disagreed, a False-by-construction object
        ''' would be written as nothing and read back as True.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("managers")>  _
        Public Property managers() As CustomRecordTypeManagers()
            Get
                Return Me.managersField
            End Get
            Set
                Me.managersField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeManagers
        
        ''' <summary>
        ''' This is the only member, so a managers entry with managerEmp left as Nothing serializes
        ''' as an empty element.
        ''' </summary>
        Private managerEmpField As RecordRef
        
        '''<remarks/>
        Public Property managerEmp() As RecordRef
            Get
                Return Me.managerEmpField
            End Get
            Set
                Me.managerEmpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeChildrenList
        
        ''' <summary>
        ''' Same repeated-sibling mapping as the managers array, with each item written as a
        ''' children element.
        ''' </summary>
        Private childrenField() As CustomRecordTypeChildren
        
        ''' <summary>
        ''' Same default-True rule as the managers wrapper: only False reaches the XML, and an
        ''' absent attribute reads back as True.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("children")>  _
        Public Property children() As CustomRecordTypeChildren()
            Get
                Return Me.childrenField
            End Get
            Set
                Me.childrenField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeChildren
        
        ''' <summary>
        ''' Both members are references, so either can be left Nothing and is then left out of the
        ''' children element; an item with both unset is written empty.
        ''' </summary>
        Private childDescrField As String
        
        Private childTabField As RecordRef
        
        '''<remarks/>
        Public Property childDescr() As String
            Get
                Return Me.childDescrField
            End Get
            Set
                Me.childDescrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property childTab() As RecordRef
            Get
                Return Me.childTabField
            End Get
            Set
                Me.childTabField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeParentsList
        
        ''' <summary>
        ''' Each parent entry becomes a sibling parents element; a Nothing or empty array writes
        ''' none.
        ''' </summary>
        Private parentsField() As CustomRecordTypeParents
        
        ''' <summary>
        ''' Same default-True handling: setting replaceAll to False is the only way the attribute
        ''' appears in the output.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("parents")>  _
        Public Property parents() As CustomRecordTypeParents()
            Get
                Return Me.parentsField
            End Get
            Set
                Me.parentsField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeParents
        
        ''' <summary>
        ''' The sole member of a parents entry is named childDescr, so each parents item carries one
        ''' childDescr element at most, and a Nothing value yields an empty parents element.
        ''' </summary>
        Private childDescrField As String
        
        '''<remarks/>
        Public Property childDescr() As String
            Get
                Return Me.childDescrField
            End Get
            Set
                Me.childDescrField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeTranslationsList
        
        ''' <summary>
        ''' Each translation becomes a sibling translations element directly under the wrapper.
        ''' </summary>
        Private translationsField() As CustomRecordTypeTranslations
        
        ''' <summary>
        ''' Default True again, so the attribute is written only when a caller sets False.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("translations")>  _
        Public Property translations() As CustomRecordTypeTranslations()
            Get
                Return Me.translationsField
            End Get
            Set
                Me.translationsField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeTranslations
        
        ''' <summary>
        ''' Paired with localeFieldSpecified below: the serializer writes locale only while that
        ''' flag is True, so the value here is ignored on output otherwise.
        ''' </summary>
        Private localeField As Language
        
        ''' <summary>
        ''' Backs the XmlIgnore'd localeSpecified property. By the serializer's Specified naming
        ''' convention, locale is emitted only when this is True, and it is set to True on read when
        ''' a locale element is present. Assigning locale alone therefore sends nothing; a caller
        ''' must also set localeSpecified to True.
        ''' </summary>
        Private localeFieldSpecified As Boolean
        
        ''' <summary>
        ''' localeDescription and name are strings, so they rely on Nothing for omission instead of
        ''' a flag.
        ''' </summary>
        Private localeDescriptionField As String
        
        Private nameField As String
        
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
                Return Me.localeFieldSpecified
            End Get
            Set
                ' Setting False after assigning locale drops locale from the next serialization
                ' but keeps the stored value in localeField.
                Me.localeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property localeDescription() As String
            Get
                Return Me.localeDescriptionField
            End Get
            Set
                Me.localeDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordTypeFieldList
        
        ''' <summary>
        ''' Each custom field becomes a sibling customField element with no enclosing wrapper
        ''' element.
        ''' </summary>
        Private customFieldField() As CustomRecordCustomField
        
        ''' <summary>
        ''' Default True, omitted on output unless False; a missing attribute deserializes as True.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customField")>  _
        Public Property customField() As CustomRecordCustomField()
            Get
                Return Me.customFieldField
            End Get
            Set
                Me.customFieldField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomList
        Inherits Record
        
        ''' <summary>
        ''' CustomList inherits Record, so any members inherited from Record are serialized before
        ''' these. Reference and string members here are omitted when Nothing.
        ''' </summary>
        Private nameField As String
        
        Private ownerField As RecordRef
        
        ''' <summary>
        ''' isOrdered is Boolean, so its default False cannot be told apart from an explicit False;
        ''' the serializer writes it only when isOrderedFieldSpecified is True. For example,
        ''' isOrdered = False with isOrderedSpecified = True sends isOrdered as false, while the
        ''' same value with the flag False sends nothing.
        ''' </summary>
        Private isOrderedField As Boolean
        
        Private isOrderedFieldSpecified As Boolean
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Same value-plus-Specified pairing as isOrdered. The order of setting the value and the
        ''' flag does not matter, only that both are set before serializing.
        ''' </summary>
        Private isMatrixOptionField As Boolean
        
        Private isMatrixOptionFieldSpecified As Boolean
        
        Private scriptIdField As String
        
        ''' <summary>
        ''' convertToCustomRecord follows the same rule: True is sent only if
        ''' convertToCustomRecordSpecified is also True.
        ''' </summary>
        Private convertToCustomRecordField As Boolean
        
        Private convertToCustomRecordFieldSpecified As Boolean
        
        ''' <summary>
        ''' On read, XML lacking isInactive leaves both this field and isInactiveFieldSpecified
        ''' False, so check the flag before treating False as a value that was actually received.
        ''' </summary>
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested wrapper holding the list's values. Nothing omits the element entirely. A wrapper
        ''' with an empty or Nothing array still writes an empty customValueList element, plus
        ''' replaceAll="false" if that was set.
        ''' </summary>
        Private customValueListField As CustomListCustomValueList
        
        ''' <summary>
        ''' Translations wrapper; like customValueList, it is omitted only when the reference itself
        ''' is Nothing.
        ''' </summary>
        Private translationsListField As CustomListTranslationsList
        
        ''' <summary>
        ''' XmlAttribute places internalId on the record's own element as an attribute rather than a
        ''' child element; a Nothing value omits the attribute.
        ''' </summary>
        Private internalIdField As String
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owner() As RecordRef
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isOrdered() As Boolean
            Get
                Return Me.isOrderedField
            End Get
            Set
                Me.isOrderedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isOrderedSpecified() As Boolean
            Get
                Return Me.isOrderedFieldSpecified
            End Get
            Set
                ' Clearing this flag suppresses isOrdered on output regardless of the value stored
                ' in isOrderedField.
                Me.isOrderedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isMatrixOption() As Boolean
            Get
                Return Me.isMatrixOptionField
            End Get
            Set
                Me.isMatrixOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isMatrixOptionSpecified() As Boolean
            Get
                Return Me.isMatrixOptionFieldSpecified
            End Get
            Set
                Me.isMatrixOptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property scriptId() As String
            Get
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property convertToCustomRecord() As Boolean
            Get
                Return Me.convertToCustomRecordField
            End Get
            Set
                Me.convertToCustomRecordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property convertToCustomRecordSpecified() As Boolean
            Get
                Return Me.convertToCustomRecordFieldSpecified
            End Get
            Set
                Me.convertToCustomRecordFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customValueList() As CustomListCustomValueList
            Get
                Return Me.customValueListField
            End Get
            Set
                Me.customValueListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property translationsList() As CustomListTranslationsList
            Get
                Return Me.translationsListField
            End Get
            Set
                Me.translationsListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomListCustomValueList
        
        ''' <summary>
        ''' Each value becomes a sibling customValue element inside customValueList.
        ''' </summary>
        Private customValueField() As CustomListCustomValue
        
        ''' <summary>
        ''' Default True with DefaultValue(True); only replaceAll="false" is ever written.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customValue")>  _
        Public Property customValue() As CustomListCustomValue()
            Get
                Return Me.customValueField
            End Get
            Set
                Me.customValueField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomListCustomValue
        
        ''' <summary>
        ''' value and abbreviation are strings omitted when Nothing; the Boolean and Long members
        ''' below each need their Specified flag to be written.
        ''' </summary>
        Private valueField As String
        
        Private abbreviationField As String
        
        ''' <summary>
        ''' isInactive is written only when isInactiveFieldSpecified is True, as on CustomList.
        ''' </summary>
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' valueId is a Long, so 0 is both the unset state and a possible value. It is written only
        ''' when valueIdFieldSpecified is True; for example, valueId = 0 with the flag set sends a
        ''' valueId element of 0, and with the flag clear sends nothing.
        ''' </summary>
        Private valueIdField As Long
        
        Private valueIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference member, omitted when Nothing like the other object-typed members.
        ''' </summary>
        Private valueLanguageValueListField As LanguageValueList
        
        '''<remarks/>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property abbreviation() As String
            Get
                Return Me.abbreviationField
            End Get
            Set
                Me.abbreviationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property valueId() As Long
            Get
                Return Me.valueIdField
            End Get
            Set
                Me.valueIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valueIdSpecified() As Boolean
            Get
                Return Me.valueIdFieldSpecified
            End Get
            Set
                ' Deserialization sets this True when a valueId element is read, so it tells a
                ' received 0 apart from an absent one.
                Me.valueIdFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property valueLanguageValueList() As LanguageValueList
            Get
                Return Me.valueLanguageValueListField
            End Get
            Set
                Me.valueLanguageValueListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomListTranslationsList
        
        ''' <summary>
        ''' Each translation becomes a sibling translations element under translationsList.
        ''' </summary>
        Private translationsField() As CustomListTranslations
        
        ''' <summary>
        ''' Default True; absent on output unless False, and read back as True when the attribute is
        ''' missing.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("translations")>  _
        Public Property translations() As CustomListTranslations()
            Get
                Return Me.translationsField
            End Get
            Set
                Me.translationsField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Class CustomListTranslations
        
        ''' <summary>
        ''' Same shape as CustomRecordTypeTranslations: locale reaches the XML only when
        ''' localeFieldSpecified is True.
        ''' </summary>
        Private localeField As Language
        
        ''' <summary>
        ''' Set True by the serializer when locale is read, and must be set True by a caller for an
        ''' assigned locale to be written.
        ''' </summary>
        Private localeFieldSpecified As Boolean
        
        Private localeDescriptionField As String
        
        ''' <summary>
        ''' String members here are omitted when Nothing and need no flag.
        ''' </summary>
        Private nameField As String
        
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
                Return Me.localeFieldSpecified
            End Get
            Set
                Me.localeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property localeDescription() As String
            Get
                Return Me.localeDescriptionField
            End Get
            Set
                Me.localeDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
End Namespace
