' Holds one row of partner search results as an XML-serializable object. Each column the row can
' carry has a private array field and a public property that only reads or writes that array.
' XmlSerializer drives all traffic through the properties: on read it fills each array from
' repeated child elements, and on write it emits one element per array entry, using the names
' given in the attributes. No member computes, validates or copies anything, and no member touches
' another, so properties can be set in any order. Every array stays Nothing until something
' assigns it, so readers must test for Nothing before indexing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class PartnerSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Backing array for the address column. Like every field in this class it starts as
        ''' Nothing, and the only code that changes it is its property setter, which the serializer
        ''' also calls when reading.
        ''' </summary>
        Private addressField() As SearchColumnStringField
        
        ''' <summary>
        ''' When a response holds several address1 elements, the serializer reads them in document
        ''' order. For two such elements, address1 gets length 2 and address1(0) is the first one
        ''' read.
        ''' </summary>
        Private address1Field() As SearchColumnStringField
        
        ''' <summary>
        ''' address, address1, address2 and address3 are separate arrays. Nothing in this class
        ''' pairs them, so index 0 of one need not line up with index 0 of another.
        ''' </summary>
        Private address2Field() As SearchColumnStringField
        
        Private address3Field() As SearchColumnStringField
        
        Private addresseeField() As SearchColumnStringField
        
        ''' <summary>
        ''' addressInternalId uses the string column type, while internalId further down uses the
        ''' select column type. Code that matches on ids has to read the one it means and handle its
        ''' own type.
        ''' </summary>
        Private addressInternalIdField() As SearchColumnStringField
        
        Private addressLabelField() As SearchColumnStringField
        
        Private addressPhoneField() As SearchColumnStringField
        
        Private altEmailField() As SearchColumnStringField
        
        Private altNameField() As SearchColumnStringField
        
        Private altPhoneField() As SearchColumnStringField
        
        ''' <summary>
        ''' First of the boolean-typed columns. assignTasks, eligibleForCommission, giveAccess,
        ''' hasDuplicates, isDefaultBilling, isDefaultShipping, isInactive, isPerson and
        ''' subscriptionStatus share this type, so code reading flags can treat those nine alike.
        ''' </summary>
        Private assignTasksField() As SearchColumnBooleanField
        
        Private attentionField() As SearchColumnStringField
        
        ''' <summary>
        ''' The bill-prefixed fields from here to billZipCode mirror the ship-prefixed block below,
        ''' twelve columns each with matching types. The one naming difference is billZipCode
        ''' against shipZip, so code that maps one block onto the other must handle that pair by
        ''' hand.
        ''' </summary>
        Private billAddressField() As SearchColumnStringField
        
        Private billAddress1Field() As SearchColumnStringField
        
        Private billAddress2Field() As SearchColumnStringField
        
        Private billAddress3Field() As SearchColumnStringField
        
        Private billAddresseeField() As SearchColumnStringField
        
        Private billAttentionField() As SearchColumnStringField
        
        Private billCityField() As SearchColumnStringField
        
        ''' <summary>
        ''' billCountry uses the enum-select column type, while billCountryCode just below uses the
        ''' string type. The two arrive through different classes and cannot be read by the same
        ''' code.
        ''' </summary>
        Private billCountryField() As SearchColumnEnumSelectField
        
        Private billCountryCodeField() As SearchColumnStringField
        
        Private billPhoneField() As SearchColumnStringField
        
        Private billStateField() As SearchColumnStringField
        
        Private billZipCodeField() As SearchColumnStringField
        
        Private categoryField() As SearchColumnStringField
        
        Private cityField() As SearchColumnStringField
        
        ''' <summary>
        ''' The field name carries a suffix, so it needs no escaping. The matching property must be
        ''' bracketed because Class is a Visual Basic keyword.
        ''' </summary>
        Private classField() As SearchColumnSelectField
        
        Private commentsField() As SearchColumnStringField
        
        Private companyNameField() As SearchColumnStringField
        
        ''' <summary>
        ''' country and countryCode follow the same enum-select versus string split as the bill and
        ''' ship variants. Setting one never updates the other.
        ''' </summary>
        Private countryField() As SearchColumnEnumSelectField
        
        Private countryCodeField() As SearchColumnStringField
        
        ''' <summary>
        ''' One of three date-typed columns, along with lastModifiedDate and subscriptionDate.
        ''' </summary>
        Private dateCreatedField() As SearchColumnDateField
        
        Private departmentField() As SearchColumnSelectField
        
        Private eligibleForCommissionField() As SearchColumnBooleanField
        
        Private emailField() As SearchColumnStringField
        
        ''' <summary>
        ''' Eight columns use the enum-select type: billCountry, country, emailPreference,
        ''' globalSubscriptionStatus, language, level, permission and shipCountry.
        ''' </summary>
        Private emailPreferenceField() As SearchColumnEnumSelectField
        
        Private entityIdField() As SearchColumnStringField
        
        ''' <summary>
        ''' The only column here with the long-number type. entityId, by contrast, is a string
        ''' column, so the two are not interchangeable in code.
        ''' </summary>
        Private entityNumberField() As SearchColumnLongField
        
        ''' <summary>
        ''' externalId and internalId both use the select column type rather than string. Code that
        ''' expects a plain string for them will not compile against these properties under the
        ''' types declared here.
        ''' </summary>
        Private externalIdField() As SearchColumnSelectField
        
        Private faxField() As SearchColumnStringField
        
        Private firstNameField() As SearchColumnStringField
        
        Private giveAccessField() As SearchColumnBooleanField
        
        Private globalSubscriptionStatusField() As SearchColumnEnumSelectField
        
        Private hasDuplicatesField() As SearchColumnBooleanField
        
        Private homePhoneField() As SearchColumnStringField
        
        ''' <summary>
        ''' One of nine select-typed columns: class, department, externalId, image, internalId,
        ''' location, parent, subscription and subsidiary.
        ''' </summary>
        Private imageField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isDefaultBillingField() As SearchColumnBooleanField
        
        Private isDefaultShippingField() As SearchColumnBooleanField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' isPerson sits beside companyName, firstName, middleName and lastName, but nothing here
        ''' enforces which of those are filled for a given value of this flag.
        ''' </summary>
        Private isPersonField() As SearchColumnBooleanField
        
        Private languageField() As SearchColumnEnumSelectField
        
        Private lastModifiedDateField() As SearchColumnDateField
        
        Private lastNameField() As SearchColumnStringField
        
        Private levelField() As SearchColumnEnumSelectField
        
        Private locationField() As SearchColumnSelectField
        
        Private middleNameField() As SearchColumnStringField
        
        Private mobilePhoneField() As SearchColumnStringField
        
        ''' <summary>
        ''' parent is a select column, not a reference to another row object. Reading it never loads
        ''' or links a second row.
        ''' </summary>
        Private parentField() As SearchColumnSelectField
        
        Private partnerCodeField() As SearchColumnStringField
        
        Private permissionField() As SearchColumnEnumSelectField
        
        Private phoneField() As SearchColumnStringField
        
        Private phoneticNameField() As SearchColumnStringField
        
        Private promoCodeField() As SearchColumnStringField
        
        Private salutationField() As SearchColumnStringField
        
        Private shipAddressField() As SearchColumnStringField
        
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
        
        Private shipZipField() As SearchColumnStringField
        
        Private stateField() As SearchColumnStringField
        
        Private subscriptionField() As SearchColumnSelectField
        
        Private subscriptionDateField() As SearchColumnDateField
        
        ''' <summary>
        ''' subscriptionStatus is boolean-typed, while globalSubscriptionStatus above is
        ''' enum-select. Despite the similar names, they need different handling.
        ''' </summary>
        Private subscriptionStatusField() As SearchColumnBooleanField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        Private titleField() As SearchColumnStringField
        
        Private urlField() As SearchColumnStringField
        
        Private zipCodeField() As SearchColumnStringField
        
        ''' <summary>
        ''' Custom columns share one array instead of one field each, so any number fits without
        ''' adding members. The property below wraps them differently from every other column.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("address")>  _
        Public Property address() As SearchColumnStringField()
            Get
                ' Hands back the stored array itself, not a copy. Writing address(0) through the
                ' result changes this row, and the result is Nothing when no address column was
                ' set or read.
                Return Me.addressField
            End Get
            Set
                ' Stores the given reference without any check. Nothing and an empty array both
                ' lead the serializer to write no address element, because it emits one element
                ' per entry.
                Me.addressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("address1")>  _
        Public Property address1() As SearchColumnStringField()
            Get
                ' With XmlElement on an array, each entry becomes its own address1 element with no
                ' wrapper. An array of three entries is written as three sibling address1
                ' elements.
                Return Me.address1Field
            End Get
            Set
                ' Only the reference is kept, so later changes the caller makes to the array it
                ' passed show through this property.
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
                ' The XML name comes from the attribute string, not from the property name.
                ' Renaming the property leaves the wire format unchanged, while editing the
                ' attribute changes it.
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
        <System.Xml.Serialization.XmlElementAttribute("assignTasks")>  _
        Public Property assignTasks() As SearchColumnBooleanField()
            Get
                ' Returns an array of boolean column objects, not a Boolean. A caller wanting a
                ' single flag has to pick an entry and read it through that column type.
                Return Me.assignTasksField
            End Get
            Set
                Me.assignTasksField = value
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
        <System.Xml.Serialization.XmlElementAttribute("billAddress")>  _
        Public Property billAddress() As SearchColumnStringField()
            Get
                Return Me.billAddressField
            End Get
            Set
                ' Assigning this does not fill billAddress1, billAddress2 or billAddress3. Each
                ' bill column is written only from its own array.
                Me.billAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("billAddress1")>  _
        Public Property billAddress1() As SearchColumnStringField()
            Get
                Return Me.billAddress1Field
            End Get
            Set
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
                Return Me.billCountryField
            End Get
            Set
                ' Setting billCountry leaves billCountryCode untouched. Keeping the two
                ' consistent, when both are sent, is up to the caller.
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
        <System.Xml.Serialization.XmlElementAttribute("category")>  _
        Public Property category() As SearchColumnStringField()
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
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
        <System.Xml.Serialization.XmlElementAttribute("class")>  _
        Public Property [class]() As SearchColumnSelectField()
            Get
                ' The brackets escape the Class keyword for Visual Basic only. On the wire the
                ' element is still named class, as the attribute gives it.
                Return Me.classField
            End Get
            Set
                Me.classField = value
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
        <System.Xml.Serialization.XmlElementAttribute("companyName")>  _
        Public Property companyName() As SearchColumnStringField()
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("country")>  _
        Public Property country() As SearchColumnEnumSelectField()
            Get
                Return Me.countryField
            End Get
            Set
                ' Independent of countryCode. Writing only one of them serializes only that one's
                ' elements.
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
                ' Date columns come back as arrays like the rest, so a row with no dateCreated
                ' element leaves this Nothing rather than holding a default date.
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("department")>  _
        Public Property department() As SearchColumnSelectField()
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("eligibleForCommission")>  _
        Public Property eligibleForCommission() As SearchColumnBooleanField()
            Get
                Return Me.eligibleForCommissionField
            End Get
            Set
                Me.eligibleForCommissionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("email")>  _
        Public Property email() As SearchColumnStringField()
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("emailPreference")>  _
        Public Property emailPreference() As SearchColumnEnumSelectField()
            Get
                Return Me.emailPreferenceField
            End Get
            Set
                Me.emailPreferenceField = value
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
                ' entityNumber is the single long-typed column, so any numeric conversion for it
                ' goes through that type rather than through string parsing.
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
                ' externalId returns select column objects. A caller that wants the id text must
                ' read it from an entry, after checking the array is not Nothing and not empty.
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
        <System.Xml.Serialization.XmlElementAttribute("firstName")>  _
        Public Property firstName() As SearchColumnStringField()
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("giveAccess")>  _
        Public Property giveAccess() As SearchColumnBooleanField()
            Get
                Return Me.giveAccessField
            End Get
            Set
                Me.giveAccessField = value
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
        <System.Xml.Serialization.XmlElementAttribute("hasDuplicates")>  _
        Public Property hasDuplicates() As SearchColumnBooleanField()
            Get
                Return Me.hasDuplicatesField
            End Get
            Set
                Me.hasDuplicatesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("homePhone")>  _
        Public Property homePhone() As SearchColumnStringField()
            Get
                Return Me.homePhoneField
            End Get
            Set
                Me.homePhoneField = value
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
                ' internalId has the same select type as externalId, so both can go through the
                ' same reading code, which is not true of entityId or addressInternalId.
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
                ' isDefaultBilling and isDefaultShipping are stored separately. Setting one has no
                ' effect on the other or on the bill and ship address columns.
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
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isPerson")>  _
        Public Property isPerson() As SearchColumnBooleanField()
            Get
                Return Me.isPersonField
            End Get
            Set
                Me.isPersonField = value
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
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lastName")>  _
        Public Property lastName() As SearchColumnStringField()
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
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
        <System.Xml.Serialization.XmlElementAttribute("location")>  _
        Public Property location() As SearchColumnSelectField()
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("middleName")>  _
        Public Property middleName() As SearchColumnStringField()
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("mobilePhone")>  _
        Public Property mobilePhone() As SearchColumnStringField()
            Get
                Return Me.mobilePhoneField
            End Get
            Set
                Me.mobilePhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("parent")>  _
        Public Property parent() As SearchColumnSelectField()
            Get
                ' The property is named parent in lowercase, and nothing in this class links it to
                ' its enclosing object.
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("partnerCode")>  _
        Public Property partnerCode() As SearchColumnStringField()
            Get
                Return Me.partnerCodeField
            End Get
            Set
                Me.partnerCodeField = value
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
        <System.Xml.Serialization.XmlElementAttribute("promoCode")>  _
        Public Property promoCode() As SearchColumnStringField()
            Get
                Return Me.promoCodeField
            End Get
            Set
                Me.promoCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("salutation")>  _
        Public Property salutation() As SearchColumnStringField()
            Get
                Return Me.salutationField
            End Get
            Set
                Me.salutationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddress")>  _
        Public Property shipAddress() As SearchColumnStringField()
            Get
                Return Me.shipAddressField
            End Get
            Set
                Me.shipAddressField = value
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
                ' Independent of shipCountryCode, as with the bill and plain country pairs.
                ' Neither setter touches the other array.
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
                ' The element name is shipZip, not shipZipCode, because the attribute spells it
                ' that way. Code that builds names by swapping the bill and ship prefixes will
                ' miss this column.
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
                ' subscriptionDate is date-typed while subscription is select-typed, so the two
                ' need separate reading code even though they share a prefix.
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
                ' Boolean-typed like the other flags; see globalSubscriptionStatus for the
                ' enum-select counterpart.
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
        <System.Xml.Serialization.XmlElementAttribute("title")>  _
        Public Property title() As SearchColumnStringField()
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("url")>  _
        Public Property url() As SearchColumnStringField()
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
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
                ' customFieldList carries XmlArrayItem without XmlElement, so unlike every other
                ' property its entries sit inside one wrapper element named customFieldList. Each
                ' entry is written as customField in the core namespace rather than the namespace
                ' set on the class.
                Return Me.customFieldListField
            End Get
            Set
                ' Nothing omits the wrapper entirely, while an empty array still writes an empty
                ' customFieldList element. Because IsNullable is false, Nothing entries inside the
                ' array are skipped rather than written as nil elements.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
End Namespace
