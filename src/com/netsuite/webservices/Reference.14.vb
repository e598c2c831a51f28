' Holds a purchase order as a plain data object that the XmlSerializer reads and writes in the
' purchases transactions namespace, along with two wrapper types for its item lines and expense
' lines. In PurchaseOrder, each private field has a public property that only returns or stores
' that field, so nothing here validates, copies or computes a value. Each Date, Double, Boolean or
' enum value in PurchaseOrder is paired with an XmlIgnore'd Boolean flag property, and that flag
' alone decides whether the element is written, so callers must set the value and then set its
' flag. Item and expense lines hang off itemList and expenseList, whose replaceAll flag starts
' True and is written to XML only when False.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PurchaseOrder
        Inherits Record
        
        ''' <summary>
        ''' Date cannot be Nothing, so an unset value sits at the type's default (Date.MinValue) and
        ''' looks like a real date to the serializer; the companion flag below is what separates the
        ''' two.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Gates createdDate in both directions: the serializer writes the createdDate element only
        ''' while this is True, and sets it to True when it reads that element. For example,
        ''' createdDate set with this left False produces XML with no createdDate element at all.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this RecordRef need no flag: the serializer omits the
        ''' element while the field is Nothing, so leaving it unset is how a caller sends nothing
        ''' for it.
        ''' </summary>
        Private customFormField As RecordRef
        
        Private entityField As RecordRef
        
        Private purchaseContractField As RecordRef
        
        ''' <summary>
        ''' Strings follow the same rule as RecordRef: Nothing omits the element, and any
        ''' non-Nothing value is written as given.
        ''' </summary>
        Private vatRegNumField As String
        
        Private employeeField As RecordRef
        
        ''' <summary>
        ''' False is both the Boolean default and a meaningful answer, so the flag below is the only
        ''' way to tell "not sent" from "sent as False".
        ''' </summary>
        Private supervisorApprovalField As Boolean
        
        ''' <summary>
        ''' To send an explicit False, set supervisorApproval = False and this flag = True; with the
        ''' flag False, no supervisorApproval element is written whatever the value.
        ''' </summary>
        Private supervisorApprovalFieldSpecified As Boolean
        
        Private tranDateField As Date
        
        Private tranDateFieldSpecified As Boolean
        
        Private tranIdField As String
        
        Private createdFromField As RecordRef
        
        Private termsField As RecordRef
        
        Private dueDateField As Date
        
        Private dueDateFieldSpecified As Boolean
        
        Private otherRefNumField As String
        
        ''' <summary>
        ''' A Double defaults to 0, which is also a possible credit amount; the flag decides whether
        ''' 0 is sent.
        ''' </summary>
        Private availableVendorCreditField As Double
        
        ''' <summary>
        ''' Worked case: availableVendorCredit = 0 with this flag False writes nothing, but with the
        ''' flag True writes an availableVendorCredit element holding 0.
        ''' </summary>
        Private availableVendorCreditFieldSpecified As Boolean
        
        Private memoField As String
        
        Private approvalStatusField As RecordRef
        
        Private exchangeRateField As Double
        
        ''' <summary>
        ''' A rate of 0 is the Double default, so when this flag is False after deserialization,
        ''' exchangeRate holds 0 because the element was absent, not because the XML carried 0.
        ''' </summary>
        Private exchangeRateFieldSpecified As Boolean
        
        Private nextApproverField As RecordRef
        
        Private sourceField As String
        
        Private currencyNameField As String
        
        Private toBePrintedField As Boolean
        
        ''' <summary>
        ''' toBePrinted, toBeEmailed and toBeFaxed each have their own flag; setting one flag does
        ''' not affect the other two, so each Boolean that should be sent needs its own flag set.
        ''' </summary>
        Private toBePrintedFieldSpecified As Boolean
        
        Private toBeEmailedField As Boolean
        
        Private toBeEmailedFieldSpecified As Boolean
        
        Private emailField As String
        
        Private toBeFaxedField As Boolean
        
        Private toBeFaxedFieldSpecified As Boolean
        
        Private faxField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' The Address object is stored by reference, so later changes a caller makes to that same
        ''' Address instance show up here too.
        ''' </summary>
        Private billingAddressField As Address
        
        Private billAddressListField As RecordRef
        
        Private currencyField As RecordRef
        
        Private shipToField As RecordRef
        
        ''' <summary>
        ''' The Double totals below are stored exactly as assigned; none is computed from itemList
        ''' or expenseList, and no check ties total to subTotal plus taxTotal plus tax2Total.
        ''' </summary>
        Private subTotalField As Double
        
        ''' <summary>
        ''' Example: subTotal = 150.5 with this flag True writes a subTotal element holding 150.5,
        ''' while the same value with the flag False writes no subTotal element.
        ''' </summary>
        Private subTotalFieldSpecified As Boolean
        
        Private taxTotalField As Double
        
        Private taxTotalFieldSpecified As Boolean
        
        ''' <summary>
        ''' tax2Total has its own flag, separate from the taxTotal flag, so either total can be sent
        ''' without the other.
        ''' </summary>
        Private tax2TotalField As Double
        
        Private tax2TotalFieldSpecified As Boolean
        
        Private shippingAddressField As Address
        
        Private shipIsResidentialField As Boolean
        
        ''' <summary>
        ''' Needed to send shipIsResidential = False explicitly; with this flag left False, the
        ''' shipIsResidential element is omitted.
        ''' </summary>
        Private shipIsResidentialFieldSpecified As Boolean
        
        Private shipAddressListField As RecordRef
        
        Private fobField As String
        
        Private shipDateField As Date
        
        ''' <summary>
        ''' Gates shipDate the same way the other date flags gate their dates; when this is False
        ''' after a read, shipDate still holds Date.MinValue.
        ''' </summary>
        Private shipDateFieldSpecified As Boolean
        
        Private shipMethodField As RecordRef
        
        Private trackingNumbersField As String
        
        Private linkedTrackingNumbersField As String
        
        Private totalField As Double
        
        ''' <summary>
        ''' total is sent only while this is True, even if subTotal and the tax totals are being
        ''' sent.
        ''' </summary>
        Private totalFieldSpecified As Boolean
        
        Private classField As RecordRef
        
        Private departmentField As RecordRef
        
        Private locationField As RecordRef
        
        Private subsidiaryField As RecordRef
        
        Private intercoTransactionField As RecordRef
        
        ''' <summary>
        ''' As an enum, this field starts at its zero value rather than Nothing, so an unset status
        ''' cannot be told apart from whichever value maps to zero without the flag below.
        ''' </summary>
        Private intercoStatusField As IntercoStatus
        
        ''' <summary>
        ''' Only the flag tells the serializer whether intercoStatus was set; deserialization sets
        ''' it to True when the intercoStatus element is present.
        ''' </summary>
        Private intercoStatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' status is free text while orderStatus below is a typed enum; nothing in these accessors
        ''' keeps the two in step.
        ''' </summary>
        Private statusField As String
        
        Private orderStatusField As PurchaseOrderOrderStatus
        
        ''' <summary>
        ''' Gates orderStatus just as intercoStatusSpecified gates intercoStatus; leaving it False
        ''' drops orderStatus from the output.
        ''' </summary>
        Private orderStatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing omits the whole item list element; a non-Nothing list is written with its own
        ''' item elements and its replaceAll attribute.
        ''' </summary>
        Private itemListField As PurchaseOrderItemList
        
        ''' <summary>
        ''' Expense lines sit in a separate wrapper from item lines, so a purchase order can carry
        ''' either list, both, or neither.
        ''' </summary>
        Private expenseListField As PurchaseOrderExpenseList
        
        ''' <summary>
        ''' Arrays are reference types, so Nothing omits the whole customFieldList element, while an
        ''' empty array gives an empty customFieldList element.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                ' Storing a date here leaves createdDateSpecified untouched; if the flag is not
                ' also set to True, the value stays in memory but is dropped when serialized.
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                ' After deserialization, a False here means the incoming XML had no createdDate
                ' element and createdDate still holds Date.MinValue.
                Me.createdDateFieldSpecified = value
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
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                ' Same contract as createdDateSpecified: the serializer writes lastModifiedDate
                ' only while this is True and sets it to True when the element arrives.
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
        Public Property entity() As RecordRef
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property purchaseContract() As RecordRef
            Get
                Return Me.purchaseContractField
            End Get
            Set
                Me.purchaseContractField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vatRegNum() As String
            Get
                Return Me.vatRegNumField
            End Get
            Set
                Me.vatRegNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employee() As RecordRef
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property supervisorApproval() As Boolean
            Get
                Return Me.supervisorApprovalField
            End Get
            Set
                Me.supervisorApprovalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property supervisorApprovalSpecified() As Boolean
            Get
                Return Me.supervisorApprovalFieldSpecified
            End Get
            Set
                Me.supervisorApprovalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                ' Setting tranDate does not set tranDateSpecified, so assigning the date alone
                ' leaves it out of the XML.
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
                Me.tranDateFieldSpecified = value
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
        Public Property createdFrom() As RecordRef
            Get
                Return Me.createdFromField
            End Get
            Set
                Me.createdFromField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property terms() As RecordRef
            Get
                Return Me.termsField
            End Get
            Set
                Me.termsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dueDateSpecified() As Boolean
            Get
                Return Me.dueDateFieldSpecified
            End Get
            Set
                Me.dueDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property otherRefNum() As String
            Get
                Return Me.otherRefNumField
            End Get
            Set
                Me.otherRefNumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property availableVendorCredit() As Double
            Get
                Return Me.availableVendorCreditField
            End Get
            Set
                Me.availableVendorCreditField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property availableVendorCreditSpecified() As Boolean
            Get
                Return Me.availableVendorCreditFieldSpecified
            End Get
            Set
                Me.availableVendorCreditFieldSpecified = value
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
        Public Property approvalStatus() As RecordRef
            Get
                Return Me.approvalStatusField
            End Get
            Set
                Me.approvalStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exchangeRate() As Double
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exchangeRateSpecified() As Boolean
            Get
                Return Me.exchangeRateFieldSpecified
            End Get
            Set
                Me.exchangeRateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nextApprover() As RecordRef
            Get
                Return Me.nextApproverField
            End Get
            Set
                Me.nextApproverField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currencyName() As String
            Get
                Return Me.currencyNameField
            End Get
            Set
                Me.currencyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property toBePrinted() As Boolean
            Get
                Return Me.toBePrintedField
            End Get
            Set
                ' Only the field is stored; toBePrintedSpecified must be set as well for the value
                ' to reach the XML.
                Me.toBePrintedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property toBePrintedSpecified() As Boolean
            Get
                Return Me.toBePrintedFieldSpecified
            End Get
            Set
                Me.toBePrintedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property toBeEmailed() As Boolean
            Get
                Return Me.toBeEmailedField
            End Get
            Set
                Me.toBeEmailedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property toBeEmailedSpecified() As Boolean
            Get
                Return Me.toBeEmailedFieldSpecified
            End Get
            Set
                Me.toBeEmailedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property toBeFaxed() As Boolean
            Get
                Return Me.toBeFaxedField
            End Get
            Set
                Me.toBeFaxedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property toBeFaxedSpecified() As Boolean
            Get
                Return Me.toBeFaxedFieldSpecified
            End Get
            Set
                Me.toBeFaxedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billingAddress() As Address
            Get
                Return Me.billingAddressField
            End Get
            Set
                Me.billingAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billAddressList() As RecordRef
            Get
                Return Me.billAddressListField
            End Get
            Set
                Me.billAddressListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currency() As RecordRef
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipTo() As RecordRef
            Get
                Return Me.shipToField
            End Get
            Set
                Me.shipToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subTotal() As Double
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property subTotalSpecified() As Boolean
            Get
                Return Me.subTotalFieldSpecified
            End Get
            Set
                Me.subTotalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxTotal() As Double
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxTotalSpecified() As Boolean
            Get
                Return Me.taxTotalFieldSpecified
            End Get
            Set
                Me.taxTotalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax2Total() As Double
            Get
                Return Me.tax2TotalField
            End Get
            Set
                Me.tax2TotalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax2TotalSpecified() As Boolean
            Get
                Return Me.tax2TotalFieldSpecified
            End Get
            Set
                Me.tax2TotalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shippingAddress() As Address
            Get
                Return Me.shippingAddressField
            End Get
            Set
                Me.shippingAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipIsResidential() As Boolean
            Get
                Return Me.shipIsResidentialField
            End Get
            Set
                Me.shipIsResidentialField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shipIsResidentialSpecified() As Boolean
            Get
                Return Me.shipIsResidentialFieldSpecified
            End Get
            Set
                Me.shipIsResidentialFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipAddressList() As RecordRef
            Get
                Return Me.shipAddressListField
            End Get
            Set
                Me.shipAddressListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fob() As String
            Get
                Return Me.fobField
            End Get
            Set
                Me.fobField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipDate() As Date
            Get
                Return Me.shipDateField
            End Get
            Set
                Me.shipDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property shipDateSpecified() As Boolean
            Get
                Return Me.shipDateFieldSpecified
            End Get
            Set
                Me.shipDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipMethod() As RecordRef
            Get
                Return Me.shipMethodField
            End Get
            Set
                Me.shipMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property trackingNumbers() As String
            Get
                Return Me.trackingNumbersField
            End Get
            Set
                Me.trackingNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkedTrackingNumbers() As String
            Get
                Return Me.linkedTrackingNumbersField
            End Get
            Set
                Me.linkedTrackingNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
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
                Me.totalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                ' Bracketed because Class is a Visual Basic keyword; callers write po.[class], and
                ' the serialized member name is still class.
                Return Me.classField
            End Get
            Set
                Me.classField = value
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
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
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
        Public Property intercoTransaction() As RecordRef
            Get
                Return Me.intercoTransactionField
            End Get
            Set
                Me.intercoTransactionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intercoStatus() As IntercoStatus
            Get
                Return Me.intercoStatusField
            End Get
            Set
                Me.intercoStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property intercoStatusSpecified() As Boolean
            Get
                Return Me.intercoStatusFieldSpecified
            End Get
            Set
                Me.intercoStatusFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderStatus() As PurchaseOrderOrderStatus
            Get
                Return Me.orderStatusField
            End Get
            Set
                Me.orderStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderStatusSpecified() As Boolean
            Get
                Return Me.orderStatusFieldSpecified
            End Get
            Set
                Me.orderStatusFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemList() As PurchaseOrderItemList
            Get
                Return Me.itemListField
            End Get
            Set
                Me.itemListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expenseList() As PurchaseOrderExpenseList
            Get
                Return Me.expenseListField
            End Get
            Set
                Me.expenseListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' Serialized as a customFieldList wrapper whose children are customField elements
                ' in the core platform namespace; because IsNullable is false, a Nothing entry in
                ' the array produces no element rather than a nil one.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                ' Written as an attribute on the purchase order element rather than as a child
                ' element, and omitted while it is Nothing.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                ' Like internalId, this is an attribute on the purchase order element and is left
                ' out when it is Nothing.
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PurchaseOrderItemList
        
        ''' <summary>
        ''' The XmlElement("item") attribute on the property makes each entry a repeated item
        ''' element directly inside the list, with no extra wrapper element around them.
        ''' </summary>
        Private itemField() As PurchaseOrderItem
        
        ''' <summary>
        ''' The True initializer runs when the serializer constructs the list, so if an incoming
        ''' list has no replaceAll attribute, the value reads back as True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As PurchaseOrderItem()
            Get
                Return Me.itemField
            End Get
            Set
                ' The array is stored as given, so later changes a caller makes to its elements
                ' show up in the list without another assignment.
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property replaceAll() As Boolean
            Get
                ' Because of DefaultValue(true), the serializer writes replaceAll only when it
                ' differs from True. For example, a new list left alone writes no attribute, while
                ' setting this to False writes replaceAll="false".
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PurchaseOrderExpenseList
        
        ''' <summary>
        ''' Same layout as PurchaseOrderItemList: entries are written as repeated expense elements
        ''' straight inside the list element.
        ''' </summary>
        Private expenseField() As PurchaseOrderExpense
        
        ''' <summary>
        ''' Starts True for the same reason as the item list's flag: a read that finds no replaceAll
        ''' attribute leaves the field at its initializer value.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("expense")>  _
        Public Property expense() As PurchaseOrderExpense()
            Get
                Return Me.expenseField
            End Get
            Set
                Me.expenseField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property replaceAll() As Boolean
            Get
                ' DefaultValue(true) applies here as well, so only False is written out; a value
                ' of True and an absent attribute give the same XML.
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
End Namespace
