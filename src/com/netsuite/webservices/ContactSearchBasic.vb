' Declares a data holder that XmlSerializer writes to, and rebuilds from, an XML element whose
' type lives in the common_2016_1 namespace. Each criterion sits in a private field behind a
' public read/write property, and every getter and setter passes the value straight through with
' no validation, copying or side effects. Every field starts as Nothing, and a criterion only
' reaches the XML once a caller assigns it. By default XmlSerializer writes no element for a
' reference-typed member left Nothing. No call order is required: properties may be set in any
' sequence before the object is serialized.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps design tools from opening the class in a designer. XmlType
    ''' fixes the namespace of the serialized type, so editing that string changes the XML produced
    ''' and the XML accepted. No constructor is declared, so the implicit public parameterless one
    ''' is what XmlSerializer uses when deserializing. It then assigns members through the setters
    ''' below, and any element missing from the XML leaves its field at Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class ContactSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Every criterion field is read and written only through its matching property below. A
        ''' field can therefore hold only values of that property's declared type, and nothing else
        ''' in the class reads or changes it.
        ''' </summary>
        Private addressField As SearchStringField
        
        Private addresseeField As SearchStringField
        
        Private addressLabelField As SearchStringField
        
        Private addressPhoneField As SearchStringField
        
        Private attentionField As SearchStringField
        
        ''' <summary>
        ''' Boolean criteria such as availableOffline use SearchBooleanField rather than a plain
        ''' Boolean. A plain Boolean could not be left Nothing, so it would always be written to the
        ''' XML.
        ''' </summary>
        Private availableOfflineField As SearchBooleanField
        
        ''' <summary>
        ''' category, company, contactRole, contactSource, group, owner and subsidiary share the
        ''' SearchMultiSelectField type. A single instance may be assigned to several of these
        ''' properties, because no setter copies the value it is given.
        ''' </summary>
        Private categoryField As SearchMultiSelectField
        
        Private cityField As SearchStringField
        
        Private commentsField As SearchStringField
        
        Private companyField As SearchMultiSelectField
        
        Private contactRoleField As SearchMultiSelectField
        
        Private contactSourceField As SearchMultiSelectField
        
        ''' <summary>
        ''' country uses SearchEnumMultiSelectField, as do globalSubscriptionStatus, language,
        ''' level, permission and type. This is a different declared type from
        ''' SearchMultiSelectField, so the two kinds of value cannot be swapped between properties.
        ''' </summary>
        Private countryField As SearchEnumMultiSelectField
        
        Private countyField As SearchStringField
        
        ''' <summary>
        ''' dateCreated and lastModifiedDate are the only SearchDateField members. Each is
        ''' independent, so setting one neither requires nor limits the other.
        ''' </summary>
        Private dateCreatedField As SearchDateField
        
        Private emailField As SearchStringField
        
        Private employerField As SearchStringField
        
        Private entityIdField As SearchStringField
        
        ''' <summary>
        ''' externalId and externalIdString below are separate members with different types. Both
        ''' can be set at the same time, and each is then serialized as its own element.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private faxField As SearchStringField
        
        Private firstNameField As SearchStringField
        
        Private giveAccessField As SearchBooleanField
        
        Private globalSubscriptionStatusField As SearchEnumMultiSelectField
        
        Private groupField As SearchMultiSelectField
        
        Private hasDuplicatesField As SearchBooleanField
        
        Private imageField As SearchStringField
        
        ''' <summary>
        ''' internalId (SearchMultiSelectField) and internalIdNumber (SearchLongField) are likewise
        ''' separate. Assigning one leaves the other unchanged.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' internalIdNumber is the only SearchLongField member in the class.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private isDefaultBillingField As SearchBooleanField
        
        Private isDefaultShippingField As SearchBooleanField
        
        Private isInactiveField As SearchBooleanField
        
        Private isPrivateField As SearchBooleanField
        
        Private languageField As SearchEnumMultiSelectField
        
        Private lastModifiedDateField As SearchDateField
        
        Private lastNameField As SearchStringField
        
        Private levelField As SearchEnumMultiSelectField
        
        Private middleNameField As SearchStringField
        
        Private ownerField As SearchMultiSelectField
        
        Private permissionField As SearchEnumMultiSelectField
        
        Private phoneField As SearchStringField
        
        Private phoneticNameField As SearchStringField
        
        Private salutationField As SearchStringField
        
        Private stateField As SearchStringField
        
        Private subsidiaryField As SearchMultiSelectField
        
        Private titleField As SearchStringField
        
        Private typeField As SearchEnumMultiSelectField
        
        Private zipCodeField As SearchStringField
        
        ''' <summary>
        ''' This array is the only member that holds several criteria at once. It stays Nothing
        ''' until assigned, and XmlSerializer then writes no customFieldList element for it.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        ''' <summary>
        ''' No XmlElement attribute is applied, so XmlSerializer names the element after the
        ''' property itself. Renaming address, or any property below, renames the element written
        ''' and expected in the XML.
        ''' </summary>
        Public Property address() As SearchStringField
            Get
                ' The getter returns the stored value with nothing computed or defaulted. Reading
                ' a criterion that was never set yields Nothing, so callers must check before
                ' using members of the result.
                Return Me.addressField
            End Get
            Set
                ' The setter accepts whatever is passed, including Nothing. Assigning Nothing
                ' later removes a criterion that was set earlier, so it is no longer serialized.
                Me.addressField = value
            End Set
        End Property
        
        Public Property addressee() As SearchStringField
            Get
                Return Me.addresseeField
            End Get
            Set
                Me.addresseeField = value
            End Set
        End Property
        
        Public Property addressLabel() As SearchStringField
            Get
                Return Me.addressLabelField
            End Get
            Set
                Me.addressLabelField = value
            End Set
        End Property
        
        Public Property addressPhone() As SearchStringField
            Get
                Return Me.addressPhoneField
            End Get
            Set
                Me.addressPhoneField = value
            End Set
        End Property
        
        Public Property attention() As SearchStringField
            Get
                Return Me.attentionField
            End Get
            Set
                Me.attentionField = value
            End Set
        End Property
        
        Public Property availableOffline() As SearchBooleanField
            Get
                Return Me.availableOfflineField
            End Get
            Set
                Me.availableOfflineField = value
            End Set
        End Property
        
        Public Property category() As SearchMultiSelectField
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        Public Property city() As SearchStringField
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property comments() As SearchStringField
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        Public Property company() As SearchMultiSelectField
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
            End Set
        End Property
        
        Public Property contactRole() As SearchMultiSelectField
            Get
                Return Me.contactRoleField
            End Get
            Set
                Me.contactRoleField = value
            End Set
        End Property
        
        Public Property contactSource() As SearchMultiSelectField
            Get
                Return Me.contactSourceField
            End Get
            Set
                Me.contactSourceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with every accessor here, setting country does not inspect or validate the value. Any
        ''' checking of its contents happens outside this class.
        ''' </summary>
        Public Property country() As SearchEnumMultiSelectField
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property county() As SearchStringField
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A SearchDateField assigned here is stored as given. Nothing in this class compares it
        ''' with lastModifiedDate or checks the range it describes.
        ''' </summary>
        Public Property dateCreated() As SearchDateField
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        Public Property email() As SearchStringField
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property employer() As SearchStringField
            Get
                Return Me.employerField
            End Get
            Set
                Me.employerField = value
            End Set
        End Property
        
        Public Property entityId() As SearchStringField
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        Public Property fax() As SearchStringField
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        Public Property firstName() As SearchStringField
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property giveAccess() As SearchBooleanField
            Get
                Return Me.giveAccessField
            End Get
            Set
                Me.giveAccessField = value
            End Set
        End Property
        
        Public Property globalSubscriptionStatus() As SearchEnumMultiSelectField
            Get
                Return Me.globalSubscriptionStatusField
            End Get
            Set
                Me.globalSubscriptionStatusField = value
            End Set
        End Property
        
        Public Property group() As SearchMultiSelectField
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        Public Property hasDuplicates() As SearchBooleanField
            Get
                Return Me.hasDuplicatesField
            End Get
            Set
                Me.hasDuplicatesField = value
            End Set
        End Property
        
        Public Property image() As SearchStringField
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
        
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' internalIdNumber is serialized under its own element name, separate from internalId.
        ''' </summary>
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property isDefaultBilling() As SearchBooleanField
            Get
                Return Me.isDefaultBillingField
            End Get
            Set
                Me.isDefaultBillingField = value
            End Set
        End Property
        
        Public Property isDefaultShipping() As SearchBooleanField
            Get
                Return Me.isDefaultShippingField
            End Get
            Set
                Me.isDefaultShippingField = value
            End Set
        End Property
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        Public Property isPrivate() As SearchBooleanField
            Get
                Return Me.isPrivateField
            End Get
            Set
                Me.isPrivateField = value
            End Set
        End Property
        
        Public Property language() As SearchEnumMultiSelectField
            Get
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
            End Set
        End Property
        
        Public Property lastModifiedDate() As SearchDateField
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        Public Property lastName() As SearchStringField
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' level shares its declared type with type and permission. Assigning the same object to
        ''' more than one of them serializes it once under each property's element name.
        ''' </summary>
        Public Property level() As SearchEnumMultiSelectField
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
            End Set
        End Property
        
        Public Property middleName() As SearchStringField
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        Public Property owner() As SearchMultiSelectField
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        Public Property permission() As SearchEnumMultiSelectField
            Get
                Return Me.permissionField
            End Get
            Set
                Me.permissionField = value
            End Set
        End Property
        
        Public Property phone() As SearchStringField
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        Public Property phoneticName() As SearchStringField
            Get
                Return Me.phoneticNameField
            End Get
            Set
                Me.phoneticNameField = value
            End Set
        End Property
        
        Public Property salutation() As SearchStringField
            Get
                Return Me.salutationField
            End Get
            Set
                Me.salutationField = value
            End Set
        End Property
        
        Public Property state() As SearchStringField
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property title() As SearchStringField
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Type is a reserved word in Visual Basic, so the property name is escaped with brackets.
        ''' The brackets are not part of the name, so the XML element is still called type and
        ''' callers write obj.type.
        ''' </summary>
        Public Property [type]() As SearchEnumMultiSelectField
            Get
                ' Returns typeField unchanged, like every other getter in the class.
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property zipCode() As SearchStringField
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem writes the list as a customFieldList wrapper element, and each entry
        ''' becomes a child named customField. Those children are placed in the core_2016_1
        ''' namespace instead of the class's common_2016_1 namespace. IsNullable:=false means an
        ''' entry that is Nothing is skipped rather than written as a nil element. An array with
        ''' zero entries still produces an empty wrapper element, whereas Nothing produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' Returns the very array the setter stored. Changing its elements changes this
                ' search directly, but adding an entry means building a larger array and assigning
                ' it back through the setter.
                Return Me.customFieldListField
            End Get
            Set
                ' Stores the caller's array reference without copying. Any later change the caller
                ' makes to that array's elements appears in the next serialization of this object.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
End Namespace
