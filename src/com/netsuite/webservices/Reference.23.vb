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
    ''' One entity row from a search result. DebuggerStepThrough makes the debugger step over these
    ''' accessors, and DesignerCategory("code") opens the file as code rather than in a designer.
    ''' The member elements are qualified with the XmlType namespace, so that namespace must match
    ''' the one the service uses. The serializer silently ignores elements in any other namespace,
    ''' which would leave every column Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class EntitySearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Every column is an array marked with XmlElementAttribute. Each value is written as its
        ''' own repeated sibling element with no wrapper, so a row can hold zero, one or several
        ''' values for one column. A column absent from the XML leaves its field Nothing, not an
        ''' empty array, so test for Nothing before reading Length or index 0. When writing, Nothing
        ''' and an empty array both produce no elements.
        ''' </summary>
        Private addressField() As SearchColumnStringField
        
        ''' <summary>
        ''' address1, address2 and address3 are three independent columns, each with its own array.
        ''' A row that carries address1 and address3 but no address2 element leaves address2Field
        ''' Nothing while the other two hold one entry each. Nothing here ties their lengths
        ''' together.
        ''' </summary>
        Private address1Field() As SearchColumnStringField
        
        Private address2Field() As SearchColumnStringField
        
        Private address3Field() As SearchColumnStringField
        
        ''' <summary>
        ''' addressee is kept apart from billAddressee and shipAddressee below. The three are
        ''' matched by exact, case-sensitive element name, so an element spelled Addressee fills
        ''' none of them and is passed over as an unknown element.
        ''' </summary>
        Private addresseeField() As SearchColumnStringField
        
        ''' <summary>
        ''' This column is named like an identifier but is held as SearchColumnStringField, whereas
        ''' internalIdField and externalIdField further down use SearchColumnSelectField. Code that
        ''' compares or copies between them has to go through each type's own members, because one
        ''' array cannot be assigned to the other.
        ''' </summary>
        Private addressInternalIdField() As SearchColumnStringField
        
        Private addressLabelField() As SearchColumnStringField
        
        Private addressPhoneField() As SearchColumnStringField
        
        ''' <summary>
        ''' altEmail and email are separate columns. A row can carry values for one, both or
        ''' neither, and each arrives in its own array, so their lengths need not agree.
        ''' </summary>
        Private altEmailField() As SearchColumnStringField
        
        Private altNameField() As SearchColumnStringField
        
        Private altPhoneField() As SearchColumnStringField
        
        Private attentionField() As SearchColumnStringField
        
        ''' <summary>
        ''' The bill fields mirror the plain address fields and the ship fields, but the three
        ''' groups are read and written independently. Filling billAddress1 does not fill address1,
        ''' so a reader that wants a billing line must look at the bill field itself.
        ''' </summary>
        Private billAddress1Field() As SearchColumnStringField
        
        Private billAddress2Field() As SearchColumnStringField
        
        Private billAddress3Field() As SearchColumnStringField
        
        Private billAddresseeField() As SearchColumnStringField
        
        Private billAttentionField() As SearchColumnStringField
        
        Private billCityField() As SearchColumnStringField
        
        ''' <summary>
        ''' billCountry and billCountryCode are two different columns with different element types.
        ''' billCountry is parsed as SearchColumnEnumSelectField and billCountryCode as
        ''' SearchColumnStringField, and a value placed in one is not reflected in the other.
        ''' </summary>
        Private billCountryField() As SearchColumnEnumSelectField
        
        Private billCountryCodeField() As SearchColumnStringField
        
        Private billPhoneField() As SearchColumnStringField
        
        Private billStateField() As SearchColumnStringField
        
        ''' <summary>
        ''' The postal-code columns are spelled differently on the wire: billZipCode and zipCode
        ''' here, but shipZip for shipping. The attribute strings must keep these exact spellings,
        ''' because renaming shipZip to shipZipCode would stop a shipZip element from binding to its
        ''' field.
        ''' </summary>
        Private billZipCodeField() As SearchColumnStringField
        
        Private cityField() As SearchColumnStringField
        
        Private commentsField() As SearchColumnStringField
        
        Private countryField() As SearchColumnEnumSelectField
        
        Private countryCodeField() As SearchColumnStringField
        
        ''' <summary>
        ''' dateCreated, lastModifiedDate and subscriptionDate use SearchColumnDateField. That type
        ''' decides how the element content becomes a date, and this class adds no conversion of its
        ''' own.
        ''' </summary>
        Private dateCreatedField() As SearchColumnDateField
        
        Private emailField() As SearchColumnStringField
        
        Private entityIdField() As SearchColumnStringField
        
        ''' <summary>
        ''' entityNumber is the only column in this class typed SearchColumnLongField. Its neighbour
        ''' entityId is a string column and externalId is a select column, so the three cannot share
        ''' handling code keyed on a single element type.
        ''' </summary>
        Private entityNumberField() As SearchColumnLongField
        
        ''' <summary>
        ''' externalId and internalId are select columns here, not string columns, even though
        ''' entityId above is a string column.
        ''' </summary>
        Private externalIdField() As SearchColumnSelectField
        
        Private faxField() As SearchColumnStringField
        
        ''' <summary>
        ''' globalSubscriptionStatus is an enum-select column, while subscriptionStatus further down
        ''' is a boolean column. The two cannot be compared directly, and each needs its own type's
        ''' members.
        ''' </summary>
        Private globalSubscriptionStatusField() As SearchColumnEnumSelectField
        
        Private imageField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        ''' <summary>
        ''' isDefaultBilling, isDefaultShipping and isInactive are arrays like the other columns, so
        ''' a row may hold more than one boolean entry for the same flag. Code that reads index 0
        ''' takes the first entry in document order and must test for Nothing first.
        ''' </summary>
        Private isDefaultBillingField() As SearchColumnBooleanField
        
        Private isDefaultShippingField() As SearchColumnBooleanField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' language, level, permission and type are enum-select columns.
        ''' SearchColumnEnumSelectField interprets their wire content, and this class does no
        ''' checking of the values.
        ''' </summary>
        Private languageField() As SearchColumnEnumSelectField
        
        Private lastModifiedDateField() As SearchColumnDateField
        
        Private levelField() As SearchColumnEnumSelectField
        
        Private permissionField() As SearchColumnEnumSelectField
        
        Private phoneField() As SearchColumnStringField
        
        Private phoneticNameField() As SearchColumnStringField
        
        ''' <summary>
        ''' The ship group follows the same three-line layout as address1 to address3 and
        ''' billAddress1 to billAddress3. Like those, each line is a separate optional array.
        ''' </summary>
        Private shipAddress1Field() As SearchColumnStringField
        
        Private shipAddress2Field() As SearchColumnStringField
        
        Private shipAddress3Field() As SearchColumnStringField
        
        Private shipAddresseeField() As SearchColumnStringField
        
        Private shipAttentionField() As SearchColumnStringField
        
        Private shipCityField() As SearchColumnStringField
        
        Private shipCountryField() As SearchColumnEnumSelectField
        
        Private shipCountryCodeField() As SearchColumnStringField
        
        Private shipPhoneField() As SearchColumnStringField
        
        Private shipStateField() As SearchColumnStringField
        
        ''' <summary>
        ''' shipZip sits between shipState and state in declaration order. On output its elements
        ''' therefore follow any shipState elements and come before any state elements.
        ''' </summary>
        Private shipZipField() As SearchColumnStringField
        
        Private stateField() As SearchColumnStringField
        
        ''' <summary>
        ''' subscription, subscriptionDate and subscriptionStatus are three unrelated arrays. Index
        ''' 2 of subscription is not guaranteed to pair with index 2 of subscriptionDate, because
        ''' the serializer fills each array only from its own elements.
        ''' </summary>
        Private subscriptionField() As SearchColumnSelectField
        
        Private subscriptionDateField() As SearchColumnDateField
        
        Private subscriptionStatusField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' subsidiary is a select column here. ItemAccountMappingSearchRow below exposes a
        ''' subsidiary through subsidiaryJoin instead, as a whole SubsidiarySearchRowBasic rather
        ''' than a column array.
        ''' </summary>
        Private subsidiaryField() As SearchColumnSelectField
        
        Private typeField() As SearchColumnEnumSelectField
        
        ''' <summary>
        ''' The columns up to this one are in alphabetical order of element name, and
        ''' customFieldList alone comes after them. Because declaration order sets output order, a
        ''' new column inserted alphabetically shifts the position of each later element in the
        ''' written row.
        ''' </summary>
        Private zipCodeField() As SearchColumnStringField
        
        ''' <summary>
        ''' This is the only field in the class not bound through XmlElementAttribute. It is
        ''' declared last, so its wrapper element follows the other columns declared in this class.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("address")>  _
        Public Property address() As SearchColumnStringField()
            Get
                ' The getter returns the stored array itself, not a copy, so changing its elements
                ' changes this row.
                Return Me.addressField
            End Get
            Set
                ' The caller's array reference is stored as given. Assigning Nothing removes the
                ' column from the written XML.
                Me.addressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("address1")>  _
        Public Property address1() As SearchColumnStringField()
            Get
                ' Elements are written in the order the serializer reflects these properties,
                ' which in practice is the declaration order. Moving or inserting a property moves
                ' its element in the output.
                Return Me.address1Field
            End Get
            Set
                ' The element name comes from the string in XmlElementAttribute, not from the
                ' property name. Renaming this property leaves the XML unchanged, while editing
                ' the string changes which element binds here.
                Me.address1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("address2")>  _
        Public Property address2() As SearchColumnStringField()
            Get
                Return Me.address2Field
            End Get
            Set
                ' Assigning a new array replaces the previous one outright, with no merge. Setting
                ' address2 to a one-entry array drops any entries read into it earlier.
                Me.address2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("address3")>  _
        Public Property address3() As SearchColumnStringField()
            Get
                Return Me.address3Field
            End Get
            Set
                Me.address3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("addressee")>  _
        Public Property addressee() As SearchColumnStringField()
            Get
                Return Me.addresseeField
            End Get
            Set
                Me.addresseeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("addressInternalId")>  _
        Public Property addressInternalId() As SearchColumnStringField()
            Get
                Return Me.addressInternalIdField
            End Get
            Set
                Me.addressInternalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("addressLabel")>  _
        Public Property addressLabel() As SearchColumnStringField()
            Get
                Return Me.addressLabelField
            End Get
            Set
                Me.addressLabelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("addressPhone")>  _
        Public Property addressPhone() As SearchColumnStringField()
            Get
                Return Me.addressPhoneField
            End Get
            Set
                Me.addressPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("altEmail")>  _
        Public Property altEmail() As SearchColumnStringField()
            Get
                Return Me.altEmailField
            End Get
            Set
                Me.altEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("altName")>  _
        Public Property altName() As SearchColumnStringField()
            Get
                Return Me.altNameField
            End Get
            Set
                Me.altNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("altPhone")>  _
        Public Property altPhone() As SearchColumnStringField()
            Get
                Return Me.altPhoneField
            End Get
            Set
                Me.altPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("attention")>  _
        Public Property attention() As SearchColumnStringField()
            Get
                Return Me.attentionField
            End Get
            Set
                Me.attentionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billAddress1")>  _
        Public Property billAddress1() As SearchColumnStringField()
            Get
                Return Me.billAddress1Field
            End Get
            Set
                ' The assigned array is not copied. If the caller later replaces billAddress1(0)
                ' with another entry, the next serialization of this row writes the new entry.
                Me.billAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billAddress2")>  _
        Public Property billAddress2() As SearchColumnStringField()
            Get
                Return Me.billAddress2Field
            End Get
            Set
                Me.billAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billAddress3")>  _
        Public Property billAddress3() As SearchColumnStringField()
            Get
                Return Me.billAddress3Field
            End Get
            Set
                Me.billAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billAddressee")>  _
        Public Property billAddressee() As SearchColumnStringField()
            Get
                Return Me.billAddresseeField
            End Get
            Set
                Me.billAddresseeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billAttention")>  _
        Public Property billAttention() As SearchColumnStringField()
            Get
                Return Me.billAttentionField
            End Get
            Set
                Me.billAttentionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billCity")>  _
        Public Property billCity() As SearchColumnStringField()
            Get
                Return Me.billCityField
            End Get
            Set
                Me.billCityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billCountry")>  _
        Public Property billCountry() As SearchColumnEnumSelectField()
            Get
                ' billCountry(0) is the first billCountry element in document order. With two such
                ' elements, billCountry.Length is 2 and billCountry(1) holds the second.
                Return Me.billCountryField
            End Get
            Set
                Me.billCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billCountryCode")>  _
        Public Property billCountryCode() As SearchColumnStringField()
            Get
                Return Me.billCountryCodeField
            End Get
            Set
                Me.billCountryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billPhone")>  _
        Public Property billPhone() As SearchColumnStringField()
            Get
                Return Me.billPhoneField
            End Get
            Set
                Me.billPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billState")>  _
        Public Property billState() As SearchColumnStringField()
            Get
                Return Me.billStateField
            End Get
            Set
                Me.billStateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billZipCode")>  _
        Public Property billZipCode() As SearchColumnStringField()
            Get
                Return Me.billZipCodeField
            End Get
            Set
                Me.billZipCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("city")>  _
        Public Property city() As SearchColumnStringField()
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("comments")>  _
        Public Property comments() As SearchColumnStringField()
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("country")>  _
        Public Property country() As SearchColumnEnumSelectField()
            Get
                Return Me.countryField
            End Get
            Set
                ' country takes SearchColumnEnumSelectField entries, so a SearchColumnStringField
                ' array cannot be stored here. A country held as a string column belongs in
                ' countryCode instead.
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("countryCode")>  _
        Public Property countryCode() As SearchColumnStringField()
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("dateCreated")>  _
        Public Property dateCreated() As SearchColumnDateField()
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("email")>  _
        Public Property email() As SearchColumnStringField()
            Get
                ' An empty email element still produces an entry, so a row with one empty email
                ' element yields an array of Length 1. A row with no email element yields Nothing,
                ' and the two cases must be handled differently.
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("entityId")>  _
        Public Property entityId() As SearchColumnStringField()
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("entityNumber")>  _
        Public Property entityNumber() As SearchColumnLongField()
            Get
                ' For a row with no entityNumber elements this returns Nothing, so entityNumber(0)
                ' throws NullReferenceException. With one element, entityNumber.Length is 1 and
                ' entityNumber(0) is that element's SearchColumnLongField.
                Return Me.entityNumberField
            End Get
            Set
                Me.entityNumberField = value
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
        <System.Xml.Serialization.XmlElementAttribute("fax")>  _
        Public Property fax() As SearchColumnStringField()
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("globalSubscriptionStatus")>  _
        Public Property globalSubscriptionStatus() As SearchColumnEnumSelectField()
            Get
                Return Me.globalSubscriptionStatusField
            End Get
            Set
                Me.globalSubscriptionStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("image")>  _
        Public Property image() As SearchColumnSelectField()
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                ' internalId is read as SearchColumnSelectField, like externalId. Code that
                ' locates a row by internalId must first confirm the array is not Nothing and then
                ' choose an entry, since the type allows several.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isDefaultBilling")>  _
        Public Property isDefaultBilling() As SearchColumnBooleanField()
            Get
                Return Me.isDefaultBillingField
            End Get
            Set
                Me.isDefaultBillingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isDefaultShipping")>  _
        Public Property isDefaultShipping() As SearchColumnBooleanField()
            Get
                Return Me.isDefaultShippingField
            End Get
            Set
                Me.isDefaultShippingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                ' Nothing here means the column was not returned. That is different from an entry
                ' that is present, and the two must not be treated alike.
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("language")>  _
        Public Property language() As SearchColumnEnumSelectField()
            Get
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lastModifiedDate")>  _
        Public Property lastModifiedDate() As SearchColumnDateField()
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                ' Each entry is read independently of dateCreated, and a row may carry one column
                ' without the other. Comparing them therefore needs a Nothing test on both arrays.
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("level")>  _
        Public Property level() As SearchColumnEnumSelectField()
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("permission")>  _
        Public Property permission() As SearchColumnEnumSelectField()
            Get
                Return Me.permissionField
            End Get
            Set
                Me.permissionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("phone")>  _
        Public Property phone() As SearchColumnStringField()
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("phoneticName")>  _
        Public Property phoneticName() As SearchColumnStringField()
            Get
                Return Me.phoneticNameField
            End Get
            Set
                Me.phoneticNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddress1")>  _
        Public Property shipAddress1() As SearchColumnStringField()
            Get
                Return Me.shipAddress1Field
            End Get
            Set
                Me.shipAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddress2")>  _
        Public Property shipAddress2() As SearchColumnStringField()
            Get
                Return Me.shipAddress2Field
            End Get
            Set
                Me.shipAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddress3")>  _
        Public Property shipAddress3() As SearchColumnStringField()
            Get
                Return Me.shipAddress3Field
            End Get
            Set
                Me.shipAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddressee")>  _
        Public Property shipAddressee() As SearchColumnStringField()
            Get
                Return Me.shipAddresseeField
            End Get
            Set
                Me.shipAddresseeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAttention")>  _
        Public Property shipAttention() As SearchColumnStringField()
            Get
                Return Me.shipAttentionField
            End Get
            Set
                Me.shipAttentionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipCity")>  _
        Public Property shipCity() As SearchColumnStringField()
            Get
                Return Me.shipCityField
            End Get
            Set
                Me.shipCityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipCountry")>  _
        Public Property shipCountry() As SearchColumnEnumSelectField()
            Get
                Return Me.shipCountryField
            End Get
            Set
                Me.shipCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipCountryCode")>  _
        Public Property shipCountryCode() As SearchColumnStringField()
            Get
                Return Me.shipCountryCodeField
            End Get
            Set
                Me.shipCountryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipPhone")>  _
        Public Property shipPhone() As SearchColumnStringField()
            Get
                Return Me.shipPhoneField
            End Get
            Set
                Me.shipPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipState")>  _
        Public Property shipState() As SearchColumnStringField()
            Get
                Return Me.shipStateField
            End Get
            Set
                Me.shipStateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipZip")>  _
        Public Property shipZip() As SearchColumnStringField()
            Get
                ' The shipping postal code is read through shipZip. There is no shipZipCode
                ' member, unlike billZipCode for billing.
                Return Me.shipZipField
            End Get
            Set
                Me.shipZipField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("state")>  _
        Public Property state() As SearchColumnStringField()
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("subscription")>  _
        Public Property subscription() As SearchColumnSelectField()
            Get
                Return Me.subscriptionField
            End Get
            Set
                Me.subscriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("subscriptionDate")>  _
        Public Property subscriptionDate() As SearchColumnDateField()
            Get
                Return Me.subscriptionDateField
            End Get
            Set
                Me.subscriptionDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("subscriptionStatus")>  _
        Public Property subscriptionStatus() As SearchColumnBooleanField()
            Get
                Return Me.subscriptionStatusField
            End Get
            Set
                Me.subscriptionStatusField = value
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
        <System.Xml.Serialization.XmlElementAttribute("type")>  _
        Public Property type() As SearchColumnEnumSelectField()
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("zipCode")>  _
        Public Property zipCode() As SearchColumnStringField()
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' customFieldList has no XmlElementAttribute, so unlike the other columns it is
                ' written as a single wrapper element named customFieldList in this class's
                ' namespace. Each entry becomes a customField child in the core namespace. Because
                ' IsNullable is False, Nothing entries in the array are left out instead of being
                ' written as nil elements.
                Return Me.customFieldListField
            End Get
            Set
                ' Unlike the columns above, an empty array and Nothing differ here. Nothing writes
                ' no customFieldList element, an empty array writes an empty customFieldList
                ' wrapper, and reading an empty wrapper gives a zero-length array rather than
                ' Nothing.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InventoryDetailSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Inventory detail rows use the same repeated-element layout as entity rows. Any column
        ''' missing from the response is Nothing.
        ''' </summary>
        Private binNumberField() As SearchColumnSelectField
        
        ''' <summary>
        ''' externalId and internalId reuse element names from EntitySearchRowBasic, but the two
        ''' classes are distinct XML types. Which class is created depends on the enclosing element
        ''' or on xsi:type, not on these column names.
        ''' </summary>
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        ''' <summary>
        ''' inventoryNumber entries pair with binNumber entries only by position in their own
        ''' arrays, and the serializer does not enforce that pairing. A row with two binNumber
        ''' elements and one inventoryNumber element gives arrays of Length 2 and 1.
        ''' </summary>
        Private inventoryNumberField() As SearchColumnSelectField
        
        ''' <summary>
        ''' A missing quantity element leaves this field Nothing, not a zero quantity, so absent and
        ''' zero must be told apart by a Nothing test.
        ''' </summary>
        Private quantityField() As SearchColumnDoubleField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("binNumber")>  _
        Public Property binNumber() As SearchColumnSelectField()
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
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
        <System.Xml.Serialization.XmlElementAttribute("inventoryNumber")>  _
        Public Property inventoryNumber() As SearchColumnSelectField()
            Get
                Return Me.inventoryNumberField
            End Get
            Set
                Me.inventoryNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("quantity")>  _
        Public Property quantity() As SearchColumnDoubleField()
            Get
                ' quantity is the only column here typed SearchColumnDoubleField. Code that totals
                ' quantities across rows must skip rows where this returns Nothing rather than
                ' read index 0.
                Return Me.quantityField
            End Get
            Set
                ' Assigning Nothing removes quantity from the written row. Assigning a one-entry
                ' array writes exactly one quantity element.
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class CustomSearchRowBasic
        
        ''' <summary>
        ''' Neither property carries an XML attribute, so their elements are named customizationRef
        ''' and searchRowBasic. Either one is omitted when it is Nothing, so a reader cannot assume
        ''' both are set.
        ''' </summary>
        Private customizationRefField As CustomizationRef
        
        ''' <summary>
        ''' Unlike the other classes here, CustomSearchRowBasic inherits nothing, so it is not a
        ''' SearchRowBasic and cannot be stored in the searchRowBasic member below. It only pairs a
        ''' customization reference with a row.
        ''' </summary>
        Private searchRowBasicField As SearchRowBasic
        
        '''<remarks/>
        Public Property customizationRef() As CustomizationRef
            Get
                ' The reference is returned unchanged. Nothing means no customizationRef element
                ' was read or will be written.
                Return Me.customizationRefField
            End Get
            Set
                ' Assigning Nothing drops customizationRef from the output, while searchRowBasic
                ' may still be written. The result is an element that carries only the row.
                Me.customizationRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchRowBasic() As SearchRowBasic
            Get
                ' This member is typed as the base class. A derived row assigned here, such as
                ' EntitySearchRowBasic, is written with an xsi:type attribute naming its XML type,
                ' and reading it back creates that derived type. The serializer must know every
                ' derived type that can appear here, otherwise writing or reading throws.
                Return Me.searchRowBasicField
            End Get
            Set
                ' The runtime type of the stored value, not the declared SearchRowBasic, decides
                ' the xsi:type that is written. Assigning an InventoryDetailSearchRowBasic instead
                ' of an EntitySearchRowBasic changes the type named in the output to match.
                Me.searchRowBasicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemAccountMappingSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Joins here are single objects, not arrays, so each join yields at most one element. A
        ''' join the response did not include stays Nothing. None of these properties has an XML
        ''' attribute, so each element name is the property name. Only customSearchJoin can repeat.
        ''' </summary>
        Private basicField As ItemAccountMappingSearchRowBasic
        
        ''' <summary>
        ''' The join elements are qualified with this class's accounting namespace, not the
        ''' namespace of the joined row type, because member elements take the namespace of the type
        ''' that declares them.
        ''' </summary>
        Private classJoinField As ClassificationSearchRowBasic
        
        ''' <summary>
        ''' departmentJoin, locationJoin and classJoin each bind one element of their own name.
        ''' Because they are not arrays, a second element with the same name is not added; it is
        ''' handled as unknown, and the first one stays in place.
        ''' </summary>
        Private departmentJoinField As DepartmentSearchRowBasic
        
        ''' <summary>
        ''' Reading fills a separate AccountSearchRowBasic for destinationAccountJoin, apart from
        ''' sourceAccountJoin's, even when both elements have identical content. Changing one object
        ''' therefore does not change the other.
        ''' </summary>
        Private destinationAccountJoinField As AccountSearchRowBasic
        
        Private locationJoinField As LocationSearchRowBasic
        
        ''' <summary>
        ''' sourceAccountJoin and destinationAccountJoin share the AccountSearchRowBasic type and
        ''' differ only by element name. Renaming either property changes which account a reader
        ''' sees.
        ''' </summary>
        Private sourceAccountJoinField As AccountSearchRowBasic
        
        ''' <summary>
        ''' The members are declared in alphabetical order of element name with customSearchJoin
        ''' last. The written order is basic, classJoin, departmentJoin, destinationAccountJoin,
        ''' locationJoin, sourceAccountJoin, subsidiaryJoin, then each customSearchJoin.
        ''' </summary>
        Private subsidiaryJoinField As SubsidiarySearchRowBasic
        
        ''' <summary>
        ''' This is the only array in this class. Each customSearchJoin element carries this class's
        ''' accounting namespace, while the customizationRef and searchRowBasic children inside it
        ''' take the common namespace of CustomSearchRowBasic.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ItemAccountMappingSearchRowBasic
            Get
                ' basic stays Nothing when the response has no basic element, even if join
                ' elements are present, so test it before reading its columns.
                Return Me.basicField
            End Get
            Set
                ' Replacing basic does not touch the join fields. Assigning Nothing here lets a
                ' row be written with joins but no basic element.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property classJoin() As ClassificationSearchRowBasic
            Get
                ' Nothing here only means no classJoin element was read. It says nothing about
                ' basic or the other joins, each of which has to be checked on its own.
                Return Me.classJoinField
            End Get
            Set
                Me.classJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property departmentJoin() As DepartmentSearchRowBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property destinationAccountJoin() As AccountSearchRowBasic
            Get
                Return Me.destinationAccountJoinField
            End Get
            Set
                Me.destinationAccountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationJoin() As LocationSearchRowBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sourceAccountJoin() As AccountSearchRowBasic
            Get
                ' When both accounts are wanted, read sourceAccountJoin and destinationAccountJoin
                ' separately. They are not merged, and either may be Nothing while the other is
                ' set.
                Return Me.sourceAccountJoinField
            End Get
            Set
                Me.sourceAccountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiaryJoin() As SubsidiarySearchRowBasic
            Get
                Return Me.subsidiaryJoinField
            End Get
            Set
                Me.subsidiaryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Each array entry is written as its own customSearchJoin element. Nothing means
                ' the response held no such element.
                Return Me.customSearchJoinField
            End Get
            Set
                ' The caller's array is stored by reference. Later changes to its entries show up
                ' in the next serialization of this row.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class BillingScheduleSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' This row has only basic columns and no joins, so a response without a basic element
        ''' yields an empty row object.
        ''' </summary>
        Private basicField As BillingScheduleSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As BillingScheduleSearchRowBasic
            Get
                ' Nothing is returned when the response had no basic element. Since basic is the
                ' class's only member, code that reads its columns must check it first or fail on
                ' each such row.
                Return Me.basicField
            End Get
            Set
                ' Setting basic to Nothing makes the row serialize with no child elements of its
                ' own, leaving only what SearchRow contributes, if anything.
                Me.basicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class ItemRevisionSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' basic, itemJoin and userJoin are independent of each other, and any of them may be
        ''' Nothing in a given row.
        ''' </summary>
        Private basicField As ItemRevisionSearchRowBasic
        
        ''' <summary>
        ''' itemJoin and userJoin are read as ItemSearchRowBasic and EmployeeSearchRowBasic. Any
        ''' element under them that those types do not declare is ignored.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' userJoin, like the same-named member in the other accounting rows here, is typed
        ''' EmployeeSearchRowBasic. The element name is shared, but each row class declares its own
        ''' field.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ItemRevisionSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemJoin() As ItemSearchRowBasic
            Get
                ' itemJoin is declared as ItemSearchRowBasic, so an itemJoin element is read as
                ' that type. A derived type is used only if the element carries an xsi:type the
                ' serializer knows, and an unknown xsi:type makes reading throw.
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class CurrencyRateSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' basic is declared before userJoin, so when both are set the basic element is written
        ''' first.
        ''' </summary>
        Private basicField As CurrencyRateSearchRowBasic
        
        ''' <summary>
        ''' userJoin is read as an employee row. At most one userJoin element is kept per row, since
        ''' the property is not an array.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As CurrencyRateSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                ' This returns the employee row object held by this row, not a copy. Edits made
                ' through it change what this row writes next. When the response repeats userJoin,
                ' this holds the first occurrence.
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class CustomerMessageSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Apart from the type of basic, this class has the same members in the same order as
        ''' CurrencyRateSearchRow. The two are still separate XML types and are not interchangeable
        ''' when reading or writing.
        ''' </summary>
        Private basicField As CustomerMessageSearchRowBasic
        
        ''' <summary>
        ''' As in the other accounting rows, userJoin holds at most one employee row and stays
        ''' Nothing when the element is absent.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As CustomerMessageSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class OtherNameCategorySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' basic holds the category row's own columns. A row that has only userJoin populated
        ''' leaves basic Nothing.
        ''' </summary>
        Private basicField As OtherNameCategorySearchRowBasic
        
        ''' <summary>
        ''' userJoin holds at most one employee row, and it is Nothing when the response left the
        ''' join out.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As OtherNameCategorySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NexusSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' This class's XmlType namespace is the accounting one, so the basic and userJoin elements
        ''' of a nexus row are matched in that namespace. Elements in any other namespace leave both
        ''' Nothing.
        ''' </summary>
        Private basicField As NexusSearchRowBasic
        
        ''' <summary>
        ''' userJoin holds at most one employee row, and it is Nothing when the response left the
        ''' join out.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As NexusSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_1.lists.webservices.netsuite.com")>  _
    Public Class RevRecTemplateSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' basic is the only member typed RevRecTemplateSearchRowBasic. Whatever template columns a
        ''' row carries live there, not on this class.
        ''' </summary>
        Private basicField As RevRecTemplateSearchRowBasic
        
        ''' <summary>
        ''' userJoin holds at most one employee row, and it is Nothing when the response left the
        ''' join out.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As RevRecTemplateSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                ' This returns Nothing until a response with a userJoin element is read or a
                ' caller assigns one.
                Return Me.userJoinField
            End Get
            Set
                ' Assigning an employee row here replaces any earlier userJoin, and this row no
                ' longer refers to the previous object.
                Me.userJoinField = value
            End Set
        End Property
    End Class
End Namespace
