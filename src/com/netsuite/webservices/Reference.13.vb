' Defines XML-serializable data holders for three inventory transaction records (an assembly
' unbuild, an assembly build and an inventory adjustment) plus the line lists they carry. Each
' class only stores values: every property copies straight to or from a private field with no
' checks. XmlSerializer does all the conversion: it reads the public properties to write XML, and
' when reading it creates the objects and sets those properties. Members of type Date, Double and
' Long can't be Nothing, so each one is paired with an XmlIgnore'd Specified flag that decides
' whether its element is written, and callers must set both the value and its flag, in either
' order, before serializing. Both assembly records hold component lines through the same
' AssemblyComponentList, whose replaceAll defaults to False, while the adjustment holds its lines
' through InventoryAdjustmentInventoryList, whose replaceAll defaults to True.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Maps to the AssemblyUnbuild schema type in the inventory transactions namespace and, by
    ''' inheriting Record, can be passed wherever a Record is expected. String members and the
    ''' component list need no flag because Nothing leaves them out of the XML, and the RecordRef
    ''' and InventoryDetail members carry no flag either. Every Date and Double member has a
    ''' Specified partner, so a freshly created instance writes none of its dates or numbers until
    ''' the matching flags are set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AssemblyUnbuild
        Inherits Record
        
        ''' <summary>
        ''' Holds the created date. As a Date it starts at the type's default rather than Nothing,
        ''' so it is written only when createdDateFieldSpecified is True.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Starts as False, so a new object omits createdDate. XmlSerializer sets it to True when
        ''' it reads XML that contains a createdDate element, which lets callers tell a received
        ''' date from one that was never sent.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private lastModifiedDateField As Date
        
        ''' <summary>
        ''' Same rule as createdDateFieldSpecified, applied to lastModifiedDate; the two flags are
        ''' independent, so either date can be sent alone.
        ''' </summary>
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' No Specified flag exists for this or any other RecordRef member; whatever the property
        ''' holds is what the serializer sees.
        ''' </summary>
        Private customFormField As RecordRef
        
        Private tranDateField As Date
        
        Private tranDateFieldSpecified As Boolean
        
        Private postingPeriodField As RecordRef
        
        ''' <summary>
        ''' A String, so Nothing leaves the tranId element out of the output without any extra flag.
        ''' </summary>
        Private tranIdField As String
        
        Private itemField As RecordRef
        
        ''' <summary>
        ''' A Double that starts at 0. Because 0 is also a real count, builtFieldSpecified decides
        ''' whether the element is sent, not the number itself.
        ''' </summary>
        Private builtField As Double
        
        Private builtFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored exactly as assigned, with no range check, so negative values, zero or NaN pass
        ''' through to the XML once quantityFieldSpecified is True.
        ''' </summary>
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private unitsField As RecordRef
        
        Private totalField As Double
        
        ''' <summary>
        ''' Governs whether total is written; it is not tied to quantity's flag, so total can be
        ''' sent while quantity is left out, or the reverse.
        ''' </summary>
        Private totalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as one plain String; nothing in this class splits or checks its contents.
        ''' </summary>
        Private serialNumbersField As String
        
        Private inventoryDetailField As InventoryDetail
        
        Private binNumbersField As String
        
        Private subsidiaryField As RecordRef
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private memoField As String
        
        ''' <summary>
        ''' The component lines, held through the list type shared with AssemblyBuild. Nothing omits
        ''' the whole componentList element, which differs from sending a list object that has no
        ''' components.
        ''' </summary>
        Private componentListField As AssemblyComponentList
        
        ''' <summary>
        ''' An array of CustomFieldRef written through the XmlArrayItem mapping on its property: a
        ''' customFieldList wrapper element with one customField element per entry, in the core
        ''' platform namespace.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Both identifiers are written as XML attributes of the record element rather than as
        ''' child elements, and a Nothing value leaves the attribute off.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property createdDate() As Date
            Get
                ' Returns the stored date as is, even when createdDateSpecified is False, so this
                ' getter alone can't show whether the date was ever received.
                Return Me.createdDateField
            End Get
            Set
                ' Assigning a date does not touch createdDateSpecified; unless that flag is also
                ' set to True, the new date is silently left out of the XML.
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                ' XmlSerializer reads this flag before writing createdDate and sets it itself when
                ' it meets that element during reading.
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Setting True with no date ever assigned sends the Date type's default value
                ' instead of leaving the element out.
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' As with createdDate, assigning here leaves lastModifiedDateSpecified unchanged.
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML as an element of its own; it only
                ' steers whether lastModifiedDate is written.
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                ' Accepts any value, including Nothing, without validation.
                Me.customFormField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                ' Only the date field changes here and tranDateSpecified keeps its old value, so
                ' clearing the flag later drops the date from output even though the field still
                ' holds it.
                Me.tranDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateFieldSpecified
            End Get
            Set
                ' Reset this to False when reusing an object for a new request; otherwise a
                ' tranDate left from an earlier value is sent again.
                Me.tranDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property postingPeriod() As RecordRef
            Get
                Return Me.postingPeriodField
            End Get
            Set
                ' Stored without checks; nothing here relates postingPeriod to tranDate.
                Me.postingPeriodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                ' Any string, including Nothing, is accepted, and Nothing removes tranId from the
                ' serialized output.
                Me.tranIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                ' Setting item has no effect on the Specified flags of built or quantity, so those
                ' must still be set on their own.
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property built() As Double
            Get
                Return Me.builtField
            End Get
            Set
                ' For example, assigning built = 3 alone writes nothing for it, while built = 3
                ' together with builtSpecified = True writes a built element holding 3.
                Me.builtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property builtSpecified() As Boolean
            Get
                Return Me.builtFieldSpecified
            End Get
            Set
                ' Setting this to False drops built from output, but the number stays in
                ' builtField and is still returned by the built getter.
                Me.builtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                ' No relation to built is enforced; the two numbers are stored and flagged
                ' separately.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                ' Deserialized objects have this flag set to True only if the incoming XML
                ' contained a quantity element.
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set
                ' Stored as given; nothing in this class converts quantity or total between units.
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                ' Stored as a Double, so amounts carry binary floating-point rounding: for
                ' example, 0.1 + 0.2 stored here is 0.30000000000000004, not 0.3.
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                ' Same rule as the other flags: False keeps total out of the XML whatever value
                ' totalField holds.
                Me.totalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property serialNumbers() As String
            Get
                Return Me.serialNumbersField
            End Get
            Set
                ' The string is kept verbatim with no parsing or trimming.
                Me.serialNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryDetail() As InventoryDetail
            Get
                Return Me.inventoryDetailField
            End Get
            Set
                ' Replaces whatever detail object was held before; no merging with an earlier
                ' value happens.
                Me.inventoryDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property binNumbers() As String
            Get
                Return Me.binNumbersField
            End Get
            Set
                ' Kept verbatim as a String, independent of inventoryDetail; the class does not
                ' keep the two in agreement.
                Me.binNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                ' The brackets let the VB keyword Class serve as a property name. The XML element
                ' is still named class, because no XmlElement rename is applied.
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                ' Stored independently of subsidiary and department; no combination rule is
                ' applied here.
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                ' Free text stored verbatim; Nothing omits the memo element.
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentList() As AssemblyComponentList
            Get
                ' Returns the list object held here, not a copy, so changes made through it, such
                ' as assigning a new component array, change this record.
                Return Me.componentListField
            End Get
            Set
                ' Storing Nothing removes the whole component block from output, while storing a
                ' list with no components still writes an empty componentList element.
                Me.componentListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' Returns the stored array itself, so changing an element of the returned array
                ' changes this record; a Nothing result means no customFieldList element is
                ' written.
                Return Me.customFieldListField
            End Get
            Set
                ' Keeps the caller's array rather than a copy, so later edits the caller makes to
                ' that array reach this record too.
                Me.customFieldListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                ' Accepts any string without format checks, and whatever is stored here becomes
                ' the attribute text.
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                ' Independent of internalId: either attribute, both, or neither may be set.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com")> _
    Public Class AssemblyComponentList
        
        ''' <summary>
        ''' Wraps the component lines of an assembly build or unbuild together with a replaceAll
        ''' switch written as an attribute of the list element. The component array is flattened:
        ''' each entry becomes its own component element directly inside the list element, with no
        ''' extra wrapper, and Nothing or an empty array both yield no component elements.
        ''' </summary>
        Private componentField() As AssemblyComponent
        
        ''' <summary>
        ''' Initialized to False to match the DefaultValue(false) on replaceAll. XmlSerializer skips
        ''' writing a value equal to that default, and a list read without the attribute keeps this
        ''' initializer value, so the initializer and the attribute must stay in step.
        ''' </summary>
        Private replaceAllField As Boolean = False
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("component")> _
        Public Property component() As AssemblyComponent()
            Get
                ' Hands back the stored array; its positions follow the order of component
                ' elements in the XML that was read or will be written.
                Return Me.componentField
            End Get
            Set
                ' Replaces the whole array at once; the class has no method for adding or removing
                ' single lines.
                Me.componentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(false), System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property replaceAll() As Boolean
            Get
                ' For example, replaceAll True is written as replaceAll="true" on the list
                ' element, while False is left out entirely because it equals the declared
                ' default.
                Return Me.replaceAllField
            End Get
            Set
                ' No Specified flag is needed here, because the DefaultValue attribute already
                ' decides when the value is omitted.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com")> _
    Public Class AssemblyComponent
        
        ''' <summary>
        ''' Describes one component line inside an AssemblyComponentList. References and strings are
        ''' omitted when Nothing, while quantity, quantityOnHand and lineNumber each rely on their
        ''' own Specified flag. Unlike the records, it neither inherits Record nor carries
        ''' internalId or externalId attributes.
        ''' </summary>
        Private itemField As RecordRef
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept separate from quantity and flagged on its own, so either number can be sent without
        ''' the other.
        ''' </summary>
        Private quantityOnHandField As Double
        
        Private quantityOnHandFieldSpecified As Boolean
        
        Private componentInventoryDetailField As InventoryDetail
        
        Private componentNumbersField As String
        
        Private binNumbersField As String
        
        Private lineNumberField As Long
        
        Private lineNumberFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Double
            Get
                ' Returns the number even when quantitySpecified is False, so check the flag
                ' before trusting a value read from XML.
                Return Me.quantityField
            End Get
            Set
                ' Does not set quantitySpecified; both must be assigned for the value to be sent.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                ' Set by XmlSerializer to True when a component element it reads contains
                ' quantity.
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnHand() As Double
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                ' Stored as given, with no comparison against quantity.
                Me.quantityOnHandField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property quantityOnHandSpecified() As Boolean
            Get
                Return Me.quantityOnHandFieldSpecified
            End Get
            Set
                ' False by default, so a new component line omits quantityOnHand until this is
                ' set.
                Me.quantityOnHandFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentInventoryDetail() As InventoryDetail
            Get
                Return Me.componentInventoryDetailField
            End Get
            Set
                ' Replaces any earlier detail object for this line; nothing is merged.
                Me.componentInventoryDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentNumbers() As String
            Get
                Return Me.componentNumbersField
            End Get
            Set
                ' Kept as a String with no splitting or validation.
                Me.componentNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property binNumbers() As String
            Get
                Return Me.binNumbersField
            End Get
            Set
                ' Independent of the record-level binNumbers on the build or unbuild that holds
                ' this line.
                Me.binNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineNumber() As Long
            Get
                Return Me.lineNumberField
            End Get
            Set
                ' Stored as given: duplicates or gaps among lines in one list are not detected
                ' here.
                Me.lineNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property lineNumberSpecified() As Boolean
            Get
                Return Me.lineNumberFieldSpecified
            End Get
            Set
                ' Clearing this sends the line without a lineNumber element, even though
                ' lineNumberField keeps its value.
                Me.lineNumberFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com")> _
    Public Class AssemblyBuild
        Inherits Record
        
        ''' <summary>
        ''' Has the same storage pattern and most of the same members as AssemblyUnbuild, adding
        ''' expirationDate, createdFrom, buildable and revision and lacking built. Both classes hold
        ''' components through AssemblyComponentList, so a list object made for one can be assigned
        ''' to the other.
        ''' </summary>
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' A second optional Date with its own flag; it is written only when
        ''' expirationDateFieldSpecified is True, whatever createdDate's flag says.
        ''' </summary>
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private customFormField As RecordRef
        
        ''' <summary>
        ''' Nothing omits createdFrom; no flag governs it.
        ''' </summary>
        Private createdFromField As RecordRef
        
        Private tranDateField As Date
        
        Private tranDateFieldSpecified As Boolean
        
        Private postingPeriodField As RecordRef
        
        Private tranIdField As String
        
        Private itemField As RecordRef
        
        ''' <summary>
        ''' A Double with its own flag and no link to quantity, so nothing here keeps buildable and
        ''' quantity consistent.
        ''' </summary>
        Private buildableField As Double
        
        Private buildableFieldSpecified As Boolean
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private unitsField As RecordRef
        
        Private totalField As Double
        
        Private totalFieldSpecified As Boolean
        
        Private inventoryDetailField As InventoryDetail
        
        Private serialNumbersField As String
        
        Private binNumbersField As String
        
        Private subsidiaryField As RecordRef
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        ''' <summary>
        ''' Stored without checks and independent of item.
        ''' </summary>
        Private revisionField As RecordRef
        
        Private memoField As String
        
        ''' <summary>
        ''' Same list type as AssemblyUnbuild.componentList, with replaceAll defaulting to False.
        ''' </summary>
        Private componentListField As AssemblyComponentList
        
        Private customFieldListField() As CustomFieldRef
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                ' Assigning here leaves createdDateSpecified as it was.
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set
                ' Setting a date here has no effect unless expirationDateSpecified is also True.
                Me.expirationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property expirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set
                ' Set by XmlSerializer to True when it reads an expirationDate element.
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdFrom() As RecordRef
            Get
                Return Me.createdFromField
            End Get
            Set
                ' Accepts any value or Nothing without validation.
                Me.createdFromField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                ' Does not set tranDateSpecified; both are required to send the date.
                Me.tranDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateFieldSpecified
            End Get
            Set
                Me.tranDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property postingPeriod() As RecordRef
            Get
                Return Me.postingPeriodField
            End Get
            Set
                Me.postingPeriodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                Me.tranIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property buildable() As Double
            Get
                Return Me.buildableField
            End Get
            Set
                ' Stored exactly as assigned, including negative values or NaN.
                Me.buildableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property buildableSpecified() As Boolean
            Get
                Return Me.buildableFieldSpecified
            End Get
            Set
                ' False by default, so buildable is omitted from a new object's XML.
                Me.buildableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                ' No check against buildable happens here; a quantity above buildable is stored as
                ' is.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                ' Must be True for quantity to appear in the XML.
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                ' A Double, so amounts carry floating-point rounding just as in
                ' AssemblyUnbuild.total.
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                ' Clearing this drops total from output while totalField keeps its value.
                Me.totalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryDetail() As InventoryDetail
            Get
                Return Me.inventoryDetailField
            End Get
            Set
                Me.inventoryDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property serialNumbers() As String
            Get
                Return Me.serialNumbersField
            End Get
            Set
                Me.serialNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property binNumbers() As String
            Get
                Return Me.binNumbersField
            End Get
            Set
                Me.binNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                ' The bracketed keyword serializes as a class element, the same as in
                ' AssemblyUnbuild.
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property revision() As RecordRef
            Get
                Return Me.revisionField
            End Get
            Set
                ' Replaces the stored revision reference; no history of earlier values is kept.
                Me.revisionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentList() As AssemblyComponentList
            Get
                Return Me.componentListField
            End Get
            Set
                ' Returns nothing new on later reads: the getter hands back this same list object.
                Me.componentListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)> _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                ' Keeps the caller's array, not a copy.
                Me.customFieldListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                ' Written as an attribute; Nothing leaves it off the record element.
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com")> _
    Public Class InventoryAdjustment
        Inherits Record
        
        ''' <summary>
        ''' Maps to the InventoryAdjustment schema type and inherits Record. Unlike the assembly
        ''' records it has no header item or quantity: its lines travel in inventoryList, and it
        ''' adds account, customer, adjLocation, estimatedTotalValue and accountingBookDetailList.
        ''' Its only numeric member, estimatedTotalValue, and its three dates follow the same
        ''' Specified flag rule as the other records.
        ''' </summary>
        Private postingPeriodField As RecordRef
        
        Private tranDateField As Date
        
        Private tranDateFieldSpecified As Boolean
        
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        Private tranIdField As String
        
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private subsidiaryField As RecordRef
        
        Private accountField As RecordRef
        
        Private customFormField As RecordRef
        
        ''' <summary>
        ''' A Double that starts at 0 and is written only when estimatedTotalValueFieldSpecified is
        ''' True; nothing in the class computes it from the inventory lines.
        ''' </summary>
        Private estimatedTotalValueField As Double
        
        Private estimatedTotalValueFieldSpecified As Boolean
        
        Private customerField As RecordRef
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        ''' <summary>
        ''' adjLocation and location are both plain RecordRef members with no link between them in
        ''' this class, so setting one leaves the other untouched.
        ''' </summary>
        Private adjLocationField As RecordRef
        
        Private locationField As RecordRef
        
        Private memoField As String
        
        ''' <summary>
        ''' Holds the adjustment lines; Nothing omits the inventoryList element entirely.
        ''' </summary>
        Private inventoryListField As InventoryAdjustmentInventoryList
        
        Private accountingBookDetailListField As AccountingBookDetailList
        
        Private customFieldListField() As CustomFieldRef
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property postingPeriod() As RecordRef
            Get
                Return Me.postingPeriodField
            End Get
            Set
                Me.postingPeriodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                ' Assigning here leaves tranDateSpecified unchanged.
                Me.tranDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateFieldSpecified
            End Get
            Set
                ' Must be True for tranDate to appear in the XML.
                Me.tranDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' Set by XmlSerializer to True when it reads a createdDate element.
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                Me.tranIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                ' Independent of the other date flags.
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property account() As RecordRef
            Get
                Return Me.accountField
            End Get
            Set
                ' Stored without checks; nothing here relates account to subsidiary.
                Me.accountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property estimatedTotalValue() As Double
            Get
                Return Me.estimatedTotalValueField
            End Get
            Set
                ' Assigning a value does not set estimatedTotalValueSpecified.
                Me.estimatedTotalValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property estimatedTotalValueSpecified() As Boolean
            Get
                Return Me.estimatedTotalValueFieldSpecified
            End Get
            Set
                ' For example, estimatedTotalValue = 0 with this flag True sends a 0, while the
                ' flag False sends no element at all.
                Me.estimatedTotalValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customer() As RecordRef
            Get
                Return Me.customerField
            End Get
            Set
                ' Stored as given; Nothing is allowed.
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjLocation() As RecordRef
            Get
                Return Me.adjLocationField
            End Get
            Set
                ' Replaces only adjLocation; location keeps its own value.
                Me.adjLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                ' Replaces only location; adjLocation keeps its own value.
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryList() As InventoryAdjustmentInventoryList
            Get
                Return Me.inventoryListField
            End Get
            Set
                ' Stores the list object itself, so later changes through that object affect this
                ' record.
                Me.inventoryListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountingBookDetailList() As AccountingBookDetailList
            Get
                Return Me.accountingBookDetailListField
            End Get
            Set
                ' Stored and returned unchanged, with no checks.
                Me.accountingBookDetailListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)> _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                ' Keeps the caller's array, not a copy.
                Me.customFieldListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                ' Written as an attribute of the adjustment element; Nothing leaves it off.
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                ' Independent of internalId; either may be set alone.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:inventory_2016_1.transactions.webservices.netsuite.com"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class InventoryAdjustmentInventoryList
        
        ''' <summary>
        ''' Wraps the adjustment's inventory lines the same way AssemblyComponentList wraps
        ''' components, flattening each entry into an inventory element with no extra wrapper, but
        ''' its replaceAll defaults to True instead of False.
        ''' </summary>
        Private inventoryField() As InventoryAdjustmentInventory
        
        ''' <summary>
        ''' Initialized to True to agree with DefaultValue(true), so a list read from XML without
        ''' the attribute reports True, and a True value is not written.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("inventory")> _
        Public Property inventory() As InventoryAdjustmentInventory()
            Get
                ' Returns the stored array; its order matches the inventory elements read or to be
                ' written.
                Return Me.inventoryField
            End Get
            Set
                ' Replaces all lines at once; Nothing and an empty array both produce no inventory
                ' elements.
                Me.inventoryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true), System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property replaceAll() As Boolean
            Get
                ' For example, setting replaceAll to False writes replaceAll="false", while
                ' leaving it True writes no attribute, the reverse of AssemblyComponentList.
                Return Me.replaceAllField
            End Get
            Set
                ' No flag or check is involved: the stored value alone decides, against the True
                ' default, whether the attribute is written.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
End Namespace
