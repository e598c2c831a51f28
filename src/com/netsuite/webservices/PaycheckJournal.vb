' Maps a paycheck-journal transaction and its payroll line lists onto the XML that XmlSerializer
' reads and writes for a SOAP web service, with no logic beyond storing values. PaycheckJournal
' holds header references, dates and five list wrappers, and each wrapper carries an array of line
' objects and a replaceAll attribute. Value-typed members such as amounts, ids and dates come with
' an XmlIgnore'd companion Boolean that decides whether the serializer writes them at all.
' Reference-typed members are written only when non-Nothing. A caller builds the object graph,
' sets the values and any needed Specified flags, and then hands the root to the serializer.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournal
        Inherits Record
        
        ''' <summary>
        ''' Reference fields like this one need no companion flag, because Nothing already means the
        ''' element is left out of the XML. A RecordRef is written as a nested element whose content
        ''' is defined in the Record side of the model.
        ''' </summary>
        Private subsidiaryField As RecordRef
        
        Private currencyField As RecordRef
        
        ''' <summary>
        ''' A Double defaults to 0, so 0 alone cannot tell "send zero" apart from "not set". The
        ''' serializer settles this through exchangeRateFieldSpecified below.
        ''' </summary>
        Private exchangeRateField As Double
        
        ''' <summary>
        ''' Backs exchangeRateSpecified. It starts as False, so a new object omits exchangeRate
        ''' until a caller sets this to True.
        ''' </summary>
        Private exchangeRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue, a real value the serializer would happily write. That
        ''' is why this field, like lastModifiedDate and tranDate, has its own Specified flag.
        ''' </summary>
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private customFormField As RecordRef
        
        ''' <summary>
        ''' A String, so no Specified flag is needed: Nothing omits the tranId element, while an
        ''' empty string still writes an empty element.
        ''' </summary>
        Private tranIdField As String
        
        Private employeeField As RecordRef
        
        Private tranDateField As Date
        
        Private tranDateFieldSpecified As Boolean
        
        Private postingPeriodField As RecordRef
        
        Private accountField As RecordRef
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        ''' <summary>
        ''' Each of the five list fields holds a wrapper object, not an array. Leaving a wrapper as
        ''' Nothing omits that whole list from the XML, whereas an empty wrapper still writes the
        ''' list element.
        ''' </summary>
        Private companyContributionListField As PaycheckJournalCompanyContributionList
        
        Private deductionListField As PaycheckJournalDeductionList
        
        Private employeeTaxListField As PaycheckJournalEmployeeTaxList
        
        Private companyTaxListField As PaycheckJournalCompanyTaxList
        
        Private earningListField As PaycheckJournalEarningList
        
        ''' <summary>
        ''' The getter and setter below hand out this array by reference, so a caller who edits the
        ''' returned array's elements changes this object directly.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Together with externalIdField, this is serialized as an XML attribute on the record
        ''' element rather than as a child element, as set by the property attributes further down.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property currency() As RecordRef
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This value reaches the XML only when exchangeRateSpecified is True. For example,
        ''' exchangeRate = 1.25 with the flag False writes nothing, while exchangeRate = 0 with the
        ''' flag True writes an exchangeRate element of 0.
        ''' </summary>
        Public Property exchangeRate() As Double
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer still reads it by naming
        ''' convention to decide whether to write exchangeRate, and sets it to True when
        ''' exchangeRate is present in incoming XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exchangeRateSpecified() As Boolean
            Get
                Return Me.exchangeRateFieldSpecified
            End Get
            Set
                Me.exchangeRateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xs:dateTime element only when createdDateSpecified is True. After
        ''' deserialization, check that flag before trusting this value, since an absent element
        ''' leaves Date.MinValue here.
        ''' </summary>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer pairs this with createdDate by the Specified name suffix. Renaming either
        ''' member breaks the pairing silently, and the date would then always be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rule as createdDate: its value is emitted only while
        ''' lastModifiedDateSpecified is True.
        ''' </summary>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                Me.tranIdField = value
            End Set
        End Property
        
        Public Property employee() As RecordRef
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The transaction date. Setting it without also setting tranDateSpecified to True leaves
        ''' it out of the request entirely.
        ''' </summary>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                Me.tranDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Companion flag for tranDate. It is set automatically when a response carrying tranDate
        ''' is deserialized.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateFieldSpecified
            End Get
            Set
                Me.tranDateFieldSpecified = value
            End Set
        End Property
        
        Public Property postingPeriod() As RecordRef
            Get
                Return Me.postingPeriodField
            End Get
            Set
                Me.postingPeriodField = value
            End Set
        End Property
        
        Public Property account() As RecordRef
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Class. The serializer uses the bare member
        ''' name, so the element is still named "class".
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a companyContributionList element whose children are the line elements
        ''' described on PaycheckJournalCompanyContributionList.
        ''' </summary>
        Public Property companyContributionList() As PaycheckJournalCompanyContributionList
            Get
                Return Me.companyContributionListField
            End Get
            Set
                Me.companyContributionListField = value
            End Set
        End Property
        
        Public Property deductionList() As PaycheckJournalDeductionList
            Get
                Return Me.deductionListField
            End Get
            Set
                Me.deductionListField = value
            End Set
        End Property
        
        Public Property employeeTaxList() As PaycheckJournalEmployeeTaxList
            Get
                Return Me.employeeTaxListField
            End Get
            Set
                Me.employeeTaxListField = value
            End Set
        End Property
        
        Public Property companyTaxList() As PaycheckJournalCompanyTaxList
            Get
                Return Me.companyTaxListField
            End Get
            Set
                Me.companyTaxListField = value
            End Set
        End Property
        
        Public Property earningList() As PaycheckJournalEarningList
            Get
                Return Me.earningListField
            End Get
            Set
                Me.earningListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the line lists, custom fields use a wrapper element named customFieldList, with
        ''' one customField child per entry in the core namespace. A Nothing array omits the
        ''' wrapper, an empty array writes an empty wrapper, and IsNullable false keeps null entries
        ''' from being written with xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute places the value on the record's own start tag. Nothing omits the
        ''' attribute.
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
        ''' Serialized the same way as internalId, as an optional attribute on the record element.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalCompanyContributionList
        
        ''' <summary>
        ''' Holds the contribution lines. Because of the XmlElement mapping below, they appear as
        ''' repeated sibling elements directly inside the list element, with no extra array wrapper.
        ''' </summary>
        Private paycheckJournalCompanyContributionField() As PaycheckJournalCompanyContribution
        
        ''' <summary>
        ''' The initializer matches the DefaultValue of true on replaceAll below. An incoming list
        ''' element without the attribute therefore leaves this True, and a freshly built object
        ''' agrees with what the serializer treats as default.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Naming the element here, together with the array type, makes each array entry its own
        ''' paycheckJournalCompanyContribution element. Three entries yield three sibling elements,
        ''' and a Nothing array yields none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalCompanyContribution")>  _
        Public Property paycheckJournalCompanyContribution() As PaycheckJournalCompanyContribution()
            Get
                Return Me.paycheckJournalCompanyContributionField
            End Get
            Set
                Me.paycheckJournalCompanyContributionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With DefaultValue(true), the serializer writes the replaceAll attribute only when the
        ''' value differs from true. So False is sent as replaceAll="false", and True is sent as no
        ''' attribute at all.
        ''' </summary>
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalCompanyContribution
        
        ''' <summary>
        ''' A Long line id defaulting to 0. It is paired with idFieldSpecified so that an unset id
        ''' is not sent as 0.
        ''' </summary>
        Private idField As Long
        
        ''' <summary>
        ''' Stays False on a newly built line, so the id element is omitted until a caller opts in.
        ''' </summary>
        Private idFieldSpecified As Boolean
        
        ''' <summary>
        ''' The payroll item this line posts against. Like the other RecordRef members, it is
        ''' omitted when Nothing.
        ''' </summary>
        Private payrollItemField As RecordRef
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Written only when idSpecified is True. For example, id = 7 with idSpecified False
        ''' produces a line without an id element.
        ''' </summary>
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The amount element is emitted only alongside a True amountSpecified. An explicit zero
        ''' amount therefore needs amount = 0 and amountSpecified = True.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore'd convention flag for amount. Deserialization sets it when an amount element
        ''' arrives, so it can be read as "amount was present".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Escaped keyword property, serialized under the element name "class", just like the
        ''' header's class reference.
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Line-level custom fields use the same wrapper and customField item mapping as the
        ''' header. Null entries in the array are not written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalDeductionList
        
        ''' <summary>
        ''' Deduction lines, written as repeated paycheckJournalDeduction elements directly inside
        ''' the deductionList element.
        ''' </summary>
        Private paycheckJournalDeductionField() As PaycheckJournalDeduction
        
        ''' <summary>
        ''' Defaults to True, matching the DefaultValue below, so an absent attribute and a new
        ''' object both read as True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' The flat mapping means the list element contains the deduction elements directly. An
        ''' empty or Nothing array writes no children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalDeduction")>  _
        Public Property paycheckJournalDeduction() As PaycheckJournalDeduction()
            Get
                Return Me.paycheckJournalDeductionField
            End Get
            Set
                Me.paycheckJournalDeductionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the XML while True. Only a False value produces a replaceAll attribute.
        ''' </summary>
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalDeduction
        
        ''' <summary>
        ''' Deduction lines carry the same member set as company contribution lines. Here, too, the
        ''' id reaches the XML only through its Specified flag.
        ''' </summary>
        Private idField As Long
        
        Private idFieldSpecified As Boolean
        
        Private payrollItemField As RecordRef
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Emitted only when idSpecified is True. A zero id with the flag set is still written as
        ''' 0.
        ''' </summary>
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The deduction amount. It is governed by amountSpecified exactly as the contribution
        ''' amount is.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True for amount to be sent. It also reports, after a read, whether an
        ''' amount element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty array writes an empty customFieldList element, while Nothing leaves it out. The
        ''' distinction is visible on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalEmployeeTaxList
        
        ''' <summary>
        ''' Employee tax lines, serialized as sibling paycheckJournalEmployeeTax elements with no
        ''' inner array wrapper.
        ''' </summary>
        Private paycheckJournalEmployeeTaxField() As PaycheckJournalEmployeeTax
        
        ''' <summary>
        ''' Starts True, in step with the DefaultValue on replaceAll, so the attribute is normally
        ''' absent from requests.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Each array entry becomes one paycheckJournalEmployeeTax element in the list's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalEmployeeTax")>  _
        Public Property paycheckJournalEmployeeTax() As PaycheckJournalEmployeeTax()
            Get
                Return Me.paycheckJournalEmployeeTaxField
            End Get
            Set
                Me.paycheckJournalEmployeeTaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes replaceAll="false" when False and nothing when True, because the serializer skips
        ''' values equal to the declared default.
        ''' </summary>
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalEmployeeTax
        
        ''' <summary>
        ''' Same line layout as the other payroll line types: a Long id with a Specified companion,
        ''' then the payroll item, amount and segment references.
        ''' </summary>
        Private idField As Long
        
        Private idFieldSpecified As Boolean
        
        Private payrollItemField As RecordRef
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Omitted unless idSpecified is True, which avoids sending the Long default of 0 as a real
        ''' id.
        ''' </summary>
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tax amount. With amountSpecified False it is dropped from the XML whatever value it
        ''' holds, for example 12.5.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer reads this flag when writing and sets it when reading an amount element.
        ''' It is never written itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Custom field entries go inside a customFieldList wrapper as customField elements in the
        ''' core namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalCompanyTaxList
        
        ''' <summary>
        ''' Company tax lines, written directly as repeated paycheckJournalCompanyTax elements
        ''' inside companyTaxList.
        ''' </summary>
        Private paycheckJournalCompanyTaxField() As PaycheckJournalCompanyTax
        
        ''' <summary>
        ''' Initialized True to agree with the DefaultValue(true) on replaceAll, so round-tripping a
        ''' list without the attribute keeps True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' With this flat element mapping, a two-entry array becomes two paycheckJournalCompanyTax
        ''' siblings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalCompanyTax")>  _
        Public Property paycheckJournalCompanyTax() As PaycheckJournalCompanyTax()
            Get
                Return Me.paycheckJournalCompanyTaxField
            End Get
            Set
                Me.paycheckJournalCompanyTaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only a False value is serialized, as an attribute on the companyTaxList element.
        ''' </summary>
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalCompanyTax
        
        ''' <summary>
        ''' Line id for a company tax line. It is paired with idFieldSpecified because a Long cannot
        ''' be Nothing.
        ''' </summary>
        Private idField As Long
        
        Private idFieldSpecified As Boolean
        
        Private payrollItemField As RecordRef
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Sent only while idSpecified is True. Otherwise the line carries no id element.
        ''' </summary>
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Company tax amount, written only when amountSpecified is True, so 0 is sent only when
        ''' explicitly flagged.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Companion flag for amount, kept out of the XML by XmlIgnore and set by the serializer on
        ''' input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same customFieldList mapping as the other lines: the wrapper is omitted for Nothing and
        ''' left empty for a zero-length array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalEarningList
        
        ''' <summary>
        ''' Earning lines, written as repeated paycheckJournalEarning elements directly inside
        ''' earningList.
        ''' </summary>
        Private paycheckJournalEarningField() As PaycheckJournalEarning
        
        ''' <summary>
        ''' Defaults to True to match the DefaultValue below, so this attribute appears only when
        ''' changed to False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Maps each array entry to its own paycheckJournalEarning element, with no intermediate
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalEarning")>  _
        Public Property paycheckJournalEarning() As PaycheckJournalEarning()
            Get
                Return Me.paycheckJournalEarningField
            End Get
            Set
                Me.paycheckJournalEarningField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because of the DefaultValue(true), the serializer omits this attribute whenever the
        ''' value is True.
        ''' </summary>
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckJournalEarning
        
        ''' <summary>
        ''' Earning lines add hours to the usual id, payroll item and amount members. Each
        ''' value-typed member has its own Specified flag.
        ''' </summary>
        Private idField As Long
        
        Private idFieldSpecified As Boolean
        
        Private payrollItemField As RecordRef
        
        ''' <summary>
        ''' A Double defaulting to 0, sent only through hoursSpecified, so that unset hours are not
        ''' reported as zero hours.
        ''' </summary>
        Private hoursField As Double
        
        ''' <summary>
        ''' Backs hoursSpecified. It is independent of amountFieldSpecified, so a line can send
        ''' amount without hours or hours without amount.
        ''' </summary>
        Private hoursFieldSpecified As Boolean
        
        ''' <summary>
        ''' Earning amount, controlled only by amountFieldSpecified below.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customFieldListField() As CustomFieldRef
        
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted only when hoursSpecified is True. For example, hours = 40 with amountSpecified
        ''' True and hoursSpecified False sends the amount alone.
        ''' </summary>
        Public Property hours() As Double
            Get
                Return Me.hoursField
            End Get
            Set
                Me.hoursField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serializer convention flag for hours. It is set to True when an hours element is read
        ''' from XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hoursSpecified() As Boolean
            Get
                Return Me.hoursFieldSpecified
            End Get
            Set
                Me.hoursFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The amount element appears only when amountSpecified is True, regardless of what hours
        ''' is doing.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Companion of amount, kept out of the XML. Both this and hoursSpecified must be True to
        ''' send both values.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Earning-level custom fields use the same customFieldList wrapper with customField items
        ''' in the core namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class ExpenseReportExpenseList
        
        ''' <summary>
        ''' Expense lines, written as repeated expense elements directly inside the list element,
        ''' using the same flat mapping as the payroll lists.
        ''' </summary>
        Private expenseField() As ExpenseReportExpense
        
        ''' <summary>
        ''' Initialized True so that it agrees with the DefaultValue(true) on replaceAll.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Each array entry becomes an element named expense. A Nothing or empty array writes no
        ''' expense children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("expense")>  _
        Public Property expense() As ExpenseReportExpense()
            Get
                Return Me.expenseField
            End Get
            Set
                Me.expenseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the payroll lists, only a False value produces a replaceAll attribute, because
        ''' True equals the declared default.
        ''' </summary>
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
    
End Namespace
