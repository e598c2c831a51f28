' Two XML-serializable data classes, each derived from SearchRowBasic, hold one row's columns as
' arrays of typed search column objects, with one array per column. The properties only store or
' return an array reference, so all behavior comes from the attributes. XmlSerializer maps each
' array to repeated elements of the same name in the common namespace, and maps the custom field
' array to a wrapper element holding customField items in the core namespace. Nothing is validated
' or copied, a Nothing array produces no elements, and the properties may be set or read in any
' order. Option Strict Off allows implicit narrowing and late binding throughout the file, while
' Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these one-line accessors instead of into
    ''' them. DesignerCategory("code") makes design tools open the class as code. XmlType places the
    ''' class's XML type in the common namespace under the class name, so renaming the class or
    ''' changing the namespace changes the XML it reads and writes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Each column is held as an array rather than a single value, so a row can carry several
        ''' values for one column, and the serializer writes one code element per entry. A Nothing
        ''' array means the column is absent from the row.
        ''' </summary>
        Private codeField() As SearchColumnStringField
        
        Private descriptionField() As SearchColumnStringField
        
        Private discountField() As SearchColumnStringField
        
        ''' <summary>
        ''' This column uses the double column type while discount uses the string type, so the two
        ''' are read from XML as different shapes even though their names are related.
        ''' </summary>
        Private discountAmountField() As SearchColumnDoubleField
        
        Private endDateField() As SearchColumnDateField
        
        ''' <summary>
        ''' Both externalId and internalId use the select column type here, but the entity group row
        ''' below declares externalId as a string column. The two classes therefore do not accept
        ''' the same XML for that element.
        ''' </summary>
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private isPublicField() As SearchColumnBooleanField
        
        Private locationField() As SearchColumnSelectField
        
        Private nameField() As SearchColumnStringField
        
        Private startDateField() As SearchColumnDateField
        
        ''' <summary>
        ''' Unlike the other columns, this array is written inside a single customFieldList wrapper
        ''' element, and its customField children are in the core namespace rather than the common
        ''' one.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("code")>  _
        Public Property code() As SearchColumnStringField()
            Get
                ' The stored array itself is returned, not a copy, so a caller that changes its
                ' entries changes this row's data.
                Return Me.codeField
            End Get
            Set
                ' The caller's array reference is kept as given, with no checks. Both Nothing and
                ' an empty array lead to no code elements being written. When reading, an absent
                ' column leaves the field Nothing.
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("description")>  _
        Public Property description() As SearchColumnStringField()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("discount")>  _
        Public Property discount() As SearchColumnStringField()
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("discountAmount")>  _
        Public Property discountAmount() As SearchColumnDoubleField()
            Get
                Return Me.discountAmountField
            End Get
            Set
                ' With an array of two SearchColumnDoubleField objects, the XML holds two
                ' consecutive discountAmount elements, and deserializing that XML builds a
                ' two-entry array in the same order.
                Me.discountAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("endDate")>  _
        Public Property endDate() As SearchColumnDateField()
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnSelectField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isPublic")>  _
        Public Property isPublic() As SearchColumnBooleanField()
            Get
                Return Me.isPublicField
            End Get
            Set
                Me.isPublicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("location")>  _
        Public Property location() As SearchColumnSelectField()
            Get
                Return Me.locationField
            End Get
            Set
                ' The location column is a select column like internalId, so it is read with the
                ' same element shape as the identifier columns, not as text.
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("startDate")>  _
        Public Property startDate() As SearchColumnDateField()
            Get
                ' Both date columns of this row, startDate and endDate, share the date column
                ' type, and each is independently Nothing when absent.
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' When this array is Nothing, the serializer omits the customFieldList wrapper
                ' entirely. An empty array instead produces an empty wrapper element with no
                ' customField children.
                Return Me.customFieldListField
            End Get
            Set
                ' Because the item attribute sets IsNullable to false, entries set to Nothing are
                ' not written with an xsi:nil marker.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class EntityGroupSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' The entity group row follows the same pattern as the promotion code row: one private
        ''' array per column, exposed through a property whose element name matches the column name.
        ''' </summary>
        Private emailField() As SearchColumnStringField
        
        ''' <summary>
        ''' Here externalId is a string column, whereas the promotion code row declares it as a
        ''' select column. Code that copies values between the two row types must convert between
        ''' these shapes rather than reuse the arrays.
        ''' </summary>
        Private externalIdField() As SearchColumnStringField
        
        Private groupNameField() As SearchColumnStringField
        
        Private groupTypeField() As SearchColumnStringField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isDynamicField() As SearchColumnBooleanField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private isManufacturingWorkCenterField() As SearchColumnBooleanField
        
        Private isPrivateField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' laborResources, machineResources and size are long columns, so their values are read as
        ''' whole-number column objects rather than doubles.
        ''' </summary>
        Private laborResourcesField() As SearchColumnLongField
        
        Private lastModifiedDateField() As SearchColumnDateField
        
        Private machineResourcesField() As SearchColumnLongField
        
        Private ownerField() As SearchColumnSelectField
        
        Private savedSearchField() As SearchColumnStringField
        
        Private sizeField() As SearchColumnLongField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        Private workCalendarField() As SearchColumnSelectField
        
        ''' <summary>
        ''' As in the promotion code row, the custom fields sit in their own wrapper element rather
        ''' than as repeated elements like the other columns.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("email")>  _
        Public Property email() As SearchColumnStringField()
            Get
                ' The getter returns the stored reference directly, so reading before any
                ' assignment or deserialization yields Nothing rather than an empty array.
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnStringField()
            Get
                Return Me.externalIdField
            End Get
            Set
                ' Assigning Nothing here removes the column from the next serialized output, since
                ' no externalId elements are written for a Nothing array.
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("groupName")>  _
        Public Property groupName() As SearchColumnStringField()
            Get
                Return Me.groupNameField
            End Get
            Set
                Me.groupNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("groupType")>  _
        Public Property groupType() As SearchColumnStringField()
            Get
                Return Me.groupTypeField
            End Get
            Set
                Me.groupTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isDynamic")>  _
        Public Property isDynamic() As SearchColumnBooleanField()
            Get
                Return Me.isDynamicField
            End Get
            Set
                Me.isDynamicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isManufacturingWorkCenter")>  _
        Public Property isManufacturingWorkCenter() As SearchColumnBooleanField()
            Get
                Return Me.isManufacturingWorkCenterField
            End Get
            Set
                Me.isManufacturingWorkCenterField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isPrivate")>  _
        Public Property isPrivate() As SearchColumnBooleanField()
            Get
                Return Me.isPrivateField
            End Get
            Set
                Me.isPrivateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("laborResources")>  _
        Public Property laborResources() As SearchColumnLongField()
            Get
                Return Me.laborResourcesField
            End Get
            Set
                Me.laborResourcesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lastModifiedDate")>  _
        Public Property lastModifiedDate() As SearchColumnDateField()
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("machineResources")>  _
        Public Property machineResources() As SearchColumnLongField()
            Get
                Return Me.machineResourcesField
            End Get
            Set
                Me.machineResourcesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("owner")>  _
        Public Property owner() As SearchColumnSelectField()
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("savedSearch")>  _
        Public Property savedSearch() As SearchColumnStringField()
            Get
                Return Me.savedSearchField
            End Get
            Set
                Me.savedSearchField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("size")>  _
        Public Property size() As SearchColumnLongField()
            Get
                ' The element name is set explicitly to size, so renaming the property would not
                ' change the XML as long as the attribute keeps that name.
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("workCalendar")>  _
        Public Property workCalendar() As SearchColumnSelectField()
            Get
                ' workCalendar is a select column, like owner and subsidiary, and is stored
                ' without any check on how many entries the array holds.
                Return Me.workCalendarField
            End Get
            Set
                Me.workCalendarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' This getter has the same behavior as the promotion row's custom field getter:
                ' Nothing drops the wrapper element, and an empty array writes an empty wrapper.
                Return Me.customFieldListField
            End Get
            Set
                ' The array is stored by reference, so later changes the caller makes to it are
                ' also seen when this row is serialized.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
End Namespace
