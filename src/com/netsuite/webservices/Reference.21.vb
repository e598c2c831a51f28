' Three XML-serializable classes each hold one row of search results, with the columns a search
' returns for gift certificates, topics and folders. Each column is kept as an array of typed
' column objects in a private backing field. A public property exposes that array, and its
' serializer attribute fixes the element name, so XmlSerializer fills the arrays when it reads a
' response and writes them back from the same properties. The classes share no state; each extends
' SearchRowBasic and adds only its own columns. Option Strict forbids implicit narrowing and late
' binding, and Option Explicit requires every variable to be declared.
Option Strict On
Option Explicit On


Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code")
    ''' opens the class in code view instead of a designer. XmlType puts the type's qualified name
    ''' in the common namespace, which XmlSerializer uses when it matches this class to incoming
    ''' XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class GiftCertificateSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Each backing field stays Nothing until the serializer reads at least one matching
        ''' element or a caller assigns it, so code that reads a row must check for Nothing before
        ''' indexing. The field is an array because a column element may repeat within one row, and
        ''' each occurrence becomes one entry, kept in document order.
        ''' </summary>
        Private amountRemainingField() As SearchColumnDoubleField
        
        ''' <summary>
        ''' The double, date, string, boolean and select column types decide how each value is
        ''' parsed. Moving a column to another type changes what the serializer expects inside that
        ''' element.
        ''' </summary>
        Private amtAvailBilledField() As SearchColumnDoubleField
        
        Private createdDateField() As SearchColumnDateField
        
        Private emailField() As SearchColumnStringField
        
        Private expirationDateField() As SearchColumnDateField
        
        Private gcActiveField() As SearchColumnBooleanField
        
        Private giftCertCodeField() As SearchColumnStringField
        
        Private incomeAcctField() As SearchColumnStringField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private itemField() As SearchColumnSelectField
        
        Private liabilityAcctField() As SearchColumnStringField
        
        Private messageField() As SearchColumnStringField
        
        Private nameField() As SearchColumnStringField
        
        Private originalAmountField() As SearchColumnDoubleField
        
        Private purchaseDateField() As SearchColumnDateField
        
        Private senderField() As SearchColumnStringField
        
        ''' <summary>
        ''' This is the only collection in this class mapped with XmlArrayItem rather than
        ''' XmlElement, so its entries travel inside one wrapper element instead of as repeated
        ''' siblings of the row.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' XmlElement on an array property means there is no wrapper element. For example, two
        ''' amountRemaining elements in a row become a two-item array, and a Nothing or zero-length
        ''' array writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("amountRemaining")>  _
        Public Property amountRemaining() As SearchColumnDoubleField()
            Get
                ' The getter returns the stored array itself, not a copy, so changing an entry
                ' through the returned reference changes this row's data.
                Return Me.amountRemainingField
            End Get
            Set
                ' The setter keeps the caller's array reference without checking it. Assigning
                ' Nothing is accepted and removes the column from the serialized output.
                Me.amountRemainingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("amtAvailBilled")>  _
        Public Property amtAvailBilled() As SearchColumnDoubleField()
            Get
                Return Me.amtAvailBilledField
            End Get
            Set
                Me.amtAvailBilledField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("createdDate")>  _
        Public Property createdDate() As SearchColumnDateField()
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("email")>  _
        Public Property email() As SearchColumnStringField()
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("expirationDate")>  _
        Public Property expirationDate() As SearchColumnDateField()
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("gcActive")>  _
        Public Property gcActive() As SearchColumnBooleanField()
            Get
                Return Me.gcActiveField
            End Get
            Set
                Me.gcActiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("giftCertCode")>  _
        Public Property giftCertCode() As SearchColumnStringField()
            Get
                Return Me.giftCertCodeField
            End Get
            Set
                Me.giftCertCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("incomeAcct")>  _
        Public Property incomeAcct() As SearchColumnStringField()
            Get
                Return Me.incomeAcctField
            End Get
            Set
                Me.incomeAcctField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SearchColumnSelectField()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("liabilityAcct")>  _
        Public Property liabilityAcct() As SearchColumnStringField()
            Get
                Return Me.liabilityAcctField
            End Get
            Set
                Me.liabilityAcctField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("message")>  _
        Public Property message() As SearchColumnStringField()
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("originalAmount")>  _
        Public Property originalAmount() As SearchColumnDoubleField()
            Get
                Return Me.originalAmountField
            End Get
            Set
                Me.originalAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("purchaseDate")>  _
        Public Property purchaseDate() As SearchColumnDateField()
            Get
                Return Me.purchaseDateField
            End Get
            Set
                Me.purchaseDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("sender")>  _
        Public Property sender() As SearchColumnStringField()
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wrapper element takes the property name, customFieldList, in the class's namespace,
        ''' while each entry is named customField in the core namespace. If either name or namespace
        ''' differs from the incoming XML, the serializer passes over those entries as unknown
        ''' elements. IsNullable false means entries are not written with an xsi:nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' On reading, an absent wrapper leaves this Nothing, while an empty
                ' customFieldList element gives a zero-length array. Callers should treat both as
                ' "no custom columns".
                Return Me.customFieldListField
            End Get
            Set
                ' Assigning a zero-length array writes an empty wrapper element, and assigning
                ' Nothing writes no wrapper at all, so the two values produce different XML.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Topic rows carry five columns under the same rules as the gift certificate row. The order of
    ''' the class attributes differs from the other two classes, but this has no effect on
    ''' serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TopicSearchRowBasic
        Inherits SearchRowBasic
        
        Private descriptionField() As SearchColumnStringField
        
        Private externalIdField() As SearchColumnStringField
        
        ''' <summary>
        ''' internalId is a select column here, while externalId is a plain string column, so the
        ''' two identifiers are read through different column types.
        ''' </summary>
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        <System.Xml.Serialization.XmlElementAttribute("description")>  _
        Public Property description() As SearchColumnStringField()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnStringField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with every property in this file, the element name is given explicitly, so renaming
        ''' the property does not change the XML it maps to, but renaming the attribute string does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Folder rows add size, file-count, ownership, organisational and hierarchy columns to the
    ''' shared base. Their structure and accessor behaviour match the two classes above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class FolderSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' The backing field can use the plain name classField, but the public property needs
        ''' brackets because class is a Visual Basic keyword.
        ''' </summary>
        Private classField() As SearchColumnSelectField
        
        Private departmentField() As SearchColumnSelectField
        
        Private descriptionField() As SearchColumnStringField
        
        Private externalIdField() As SearchColumnStringField
        
        ''' <summary>
        ''' folderSize and numFiles are the only columns in this file that use the long column type.
        ''' Code that reads them must expect that type rather than the double type used for amounts
        ''' above.
        ''' </summary>
        Private folderSizeField() As SearchColumnLongField
        
        Private groupField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private lastModifiedDateField() As SearchColumnDateField
        
        Private locationField() As SearchColumnSelectField
        
        Private nameField() As SearchColumnStringField
        
        Private numFilesField() As SearchColumnLongField
        
        Private ownerField() As SearchColumnSelectField
        
        Private parentField() As SearchColumnSelectField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        ''' <summary>
        ''' The brackets only escape the reserved word and are not part of the name, and the
        ''' attribute spells out the element name "class" explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("class")>  _
        Public Property [class]() As SearchColumnSelectField()
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("department")>  _
        Public Property department() As SearchColumnSelectField()
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("description")>  _
        Public Property description() As SearchColumnStringField()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnStringField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every column here, this property returns Nothing when the response left the column
        ''' out, so a missing size cannot be told apart from a column that was never requested.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("folderSize")>  _
        Public Property folderSize() As SearchColumnLongField()
            Get
                Return Me.folderSizeField
            End Get
            Set
                Me.folderSizeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("group")>  _
        Public Property group() As SearchColumnSelectField()
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("lastModifiedDate")>  _
        Public Property lastModifiedDate() As SearchColumnDateField()
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("location")>  _
        Public Property location() As SearchColumnSelectField()
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("numFiles")>  _
        Public Property numFiles() As SearchColumnLongField()
            Get
                Return Me.numFilesField
            End Get
            Set
                Me.numFilesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("owner")>  _
        Public Property owner() As SearchColumnSelectField()
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' parent, owner, department, location, group and subsidiary are all select columns, so
        ''' each entry holds a reference-style value rather than plain text. Nothing in this class
        ''' checks those references.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("parent")>  _
        Public Property parent() As SearchColumnSelectField()
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last column and follows the same pattern: the array is stored and returned
        ''' by reference, and order within it follows the order of elements in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
    End Class
    
End Namespace
