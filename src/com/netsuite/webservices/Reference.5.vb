' Holds the apply, credit and deposit sublists of a customer payment as plain objects that
' XmlSerializer turns into XML and back. Each list class wraps an array of line objects and a
' replaceAll attribute, and the serializer walks from the list into each line, writing that line's
' public properties as child elements. Every numeric, boolean and date property on the line
' classes is paired with a ...Specified flag. The value is written only when its flag is True, and
' reading a document sets the flag for each element it finds. Callers must therefore set a value
' and its flag together; string properties have no flag and are skipped when Nothing.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CustomerPaymentApplyList
        
        ''' <summary>
        ''' Serialized as repeated apply elements placed directly inside the list element, with no
        ''' wrapping element; when this is Nothing or an empty array, no apply elements are written
        ''' at all.
        ''' </summary>
        Private applyField() As CustomerPaymentApply
        
        ''' <summary>
        ''' Starts as True to match the DefaultValue declared on replaceAll, so a newly built list
        ''' writes no replaceAll attribute, and a document that omits the attribute reads back as
        ''' True because the field keeps this starting value.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' The XmlElement name keeps each array item named apply in the XML whatever the property
        ''' is called; the brackets around apply only escape the identifier and do not change the
        ''' element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("apply")>  _
        Public Property [apply]() As CustomerPaymentApply()
            Get
                ' Returns the stored array reference, so edits made to its items through the
                ' returned array are what the next serialization writes.
                Return Me.applyField
            End Get
            Set
                Me.applyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer omits an attribute whose value equals its DefaultValue, so only False
        ''' ever appears in the XML: replaceAll = False writes replaceAll="false", while True writes
        ''' nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                ' No check is made here; the value only decides whether the attribute appears when
                ' the list is serialized.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CustomerPaymentApply
        
        ''' <summary>
        ''' A Boolean starts False, so a line whose applyFieldSpecified is never set sends no apply
        ''' element rather than an explicit false.
        ''' </summary>
        Private applyField As Boolean
        
        ''' <summary>
        ''' XmlSerializer finds this through the name of the public applySpecified property below;
        ''' when False the apply element is left out on write, and on read it becomes True only if
        ''' an apply element was present.
        ''' </summary>
        Private applyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Zero is a real value to send here, which is why presence is tracked by docFieldSpecified
        ''' instead of treating 0 as absent; for example doc = 0 with docSpecified = True writes a
        ''' doc element containing 0.
        ''' </summary>
        Private docField As Long
        
        Private docFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with lineFieldSpecified in the same way as doc, so assigning line without its
        ''' flag leaves the element out.
        ''' </summary>
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        ''' <summary>
        ''' An unset Date holds midnight on 1 January of year 1, and applyDateFieldSpecified keeps
        ''' that placeholder from being written when no date was assigned.
        ''' </summary>
        Private applyDateField As Date
        
        Private applyDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields carry no Specified companion: Nothing produces no element, while an empty
        ''' string still produces an empty element.
        ''' </summary>
        Private jobField As String
        
        Private typeField As String
        
        Private refNumField As String
        
        ''' <summary>
        ''' The serializer writes Double values in culture-independent XML number form; like the
        ''' other value types, total is omitted unless totalFieldSpecified is True.
        ''' </summary>
        Private totalField As Double
        
        Private totalFieldSpecified As Boolean
        
        Private dueField As Double
        
        Private dueFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string like job, so it is sent whenever it is not Nothing, independent of any
        ''' Specified flag.
        ''' </summary>
        Private currencyField As String
        
        Private discDateField As Date
        
        Private discDateFieldSpecified As Boolean
        
        Private discAmtField As Double
        
        Private discAmtFieldSpecified As Boolean
        
        Private discField As Double
        
        Private discFieldSpecified As Boolean
        
        ''' <summary>
        ''' Worked case: amount = 125.5 with amountSpecified left False sends no amount element;
        ''' setting amountSpecified = True writes an amount element holding 125.5.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        ''' <summary>
        ''' No XmlElement attribute is present, so the element takes the property name apply.
        ''' </summary>
        Public Property apply() As Boolean
            Get
                Return Me.applyField
            End Get
            Set
                Me.applyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself while the serializer still reads it by
        ''' name to decide whether apply is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property applySpecified() As Boolean
            Get
                Return Me.applyFieldSpecified
            End Get
            Set
                Me.applyFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Value and flag are independent; assigning doc does not change docSpecified, so both must
        ''' be set before serializing.
        ''' </summary>
        Public Property doc() As Long
            Get
                Return Me.docField
            End Get
            Set
                Me.docField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property docSpecified() As Boolean
            Get
                Return Me.docFieldSpecified
            End Get
            Set
                Me.docFieldSpecified = value
            End Set
        End Property
        
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden from the XML like every other Specified property here; only the line value it
        ''' guards is ever written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' After reading, check applyDateSpecified rather than comparing applyDate with the default
        ''' Date to know whether the document held a date.
        ''' </summary>
        Public Property applyDate() As Date
            Get
                Return Me.applyDateField
            End Get
            Set
                Me.applyDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property applyDateSpecified() As Boolean
            Get
                Return Me.applyDateFieldSpecified
            End Get
            Set
                Me.applyDateFieldSpecified = value
            End Set
        End Property
        
        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed because Type is a reserved word in Visual Basic; the XML element is still
        ''' named type.
        ''' </summary>
        Public Property [type]() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property refNum() As String
            Get
                Return Me.refNumField
            End Get
            Set
                Me.refNumField = value
            End Set
        End Property
        
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                Me.totalFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' due and total are separate values with separate flags, so sending one does not send the
        ''' other.
        ''' </summary>
        Public Property due() As Double
            Get
                Return Me.dueField
            End Get
            Set
                Me.dueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dueSpecified() As Boolean
            Get
                Return Me.dueFieldSpecified
            End Get
            Set
                Me.dueFieldSpecified = value
            End Set
        End Property
        
        Public Property currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same placeholder rule as applyDate: an unset discDate stays out of the XML only while
        ''' discDateSpecified is False.
        ''' </summary>
        Public Property discDate() As Date
            Get
                Return Me.discDateField
            End Get
            Set
                Me.discDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discDateSpecified() As Boolean
            Get
                Return Me.discDateFieldSpecified
            End Get
            Set
                Me.discDateFieldSpecified = value
            End Set
        End Property
        
        Public Property discAmt() As Double
            Get
                Return Me.discAmtField
            End Get
            Set
                Me.discAmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discAmtSpecified() As Boolean
            Get
                Return Me.discAmtFieldSpecified
            End Get
            Set
                Me.discAmtFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' disc and discAmt are distinct Double properties, each with its own Specified flag;
        ''' nothing in this class relates their values.
        ''' </summary>
        Public Property disc() As Double
            Get
                Return Me.discField
            End Get
            Set
                Me.discField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property discSpecified() As Boolean
            Get
                Return Me.discFieldSpecified
            End Get
            Set
                Me.discFieldSpecified = value
            End Set
        End Property
        
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting amountSpecified to True while amount was never assigned writes an amount of 0,
        ''' since the field keeps its default.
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
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CustomerPaymentCreditList
        
        ''' <summary>
        ''' Written as repeated credit elements directly inside the list element; Nothing or an
        ''' empty array writes none.
        ''' </summary>
        Private creditField() As CustomerPaymentCredit
        
        ''' <summary>
        ''' Same default-matching starting value as in CustomerPaymentApplyList, so an untouched
        ''' credit list carries no replaceAll attribute.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        <System.Xml.Serialization.XmlElementAttribute("credit")>  _
        Public Property credit() As CustomerPaymentCredit()
            Get
                Return Me.creditField
            End Get
            Set
                Me.creditField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only a False value reaches the XML, as replaceAll="false"; True matches the declared
        ''' default and is skipped.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CustomerPaymentCredit
        
        ''' <summary>
        ''' Credit lines reuse the apply, doc and line names and the Specified pairing of
        ''' CustomerPaymentApply, so code filling both kinds of line must set each flag the same
        ''' way.
        ''' </summary>
        Private applyField As Boolean
        
        Private applyFieldSpecified As Boolean
        
        Private docField As Long
        
        Private docFieldSpecified As Boolean
        
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        ''' <summary>
        ''' creditDate stands where the apply line has applyDate; its unset value is midnight on 1
        ''' January of year 1 and is kept out of the XML by creditDateFieldSpecified.
        ''' </summary>
        Private creditDateField As Date
        
        Private creditDateFieldSpecified As Boolean
        
        Private typeField As String
        
        Private refNumField As String
        
        ''' <summary>
        ''' appliedTo is a string, so it has no flag and is omitted only when Nothing.
        ''' </summary>
        Private appliedToField As String
        
        Private totalField As Double
        
        Private totalFieldSpecified As Boolean
        
        Private dueField As Double
        
        Private dueFieldSpecified As Boolean
        
        Private currencyField As String
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Public Property apply() As Boolean
            Get
                Return Me.applyField
            End Get
            Set
                Me.applyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for apply to be written, even when apply is True, because the serializer
        ''' looks only at this flag to decide.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property applySpecified() As Boolean
            Get
                Return Me.applyFieldSpecified
            End Get
            Set
                Me.applyFieldSpecified = value
            End Set
        End Property
        
        Public Property doc() As Long
            Get
                Return Me.docField
            End Get
            Set
                Me.docField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property docSpecified() As Boolean
            Get
                Return Me.docFieldSpecified
            End Get
            Set
                Me.docFieldSpecified = value
            End Set
        End Property
        
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        Public Property creditDate() As Date
            Get
                Return Me.creditDateField
            End Get
            Set
                Me.creditDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property creditDateSpecified() As Boolean
            Get
                Return Me.creditDateFieldSpecified
            End Get
            Set
                Me.creditDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed for the same reserved-word reason as in CustomerPaymentApply; the element name
        ''' stays type.
        ''' </summary>
        Public Property [type]() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        Public Property refNum() As String
            Get
                Return Me.refNumField
            End Get
            Set
                Me.refNumField = value
            End Set
        End Property
        
        Public Property appliedTo() As String
            Get
                Return Me.appliedToField
            End Get
            Set
                Me.appliedToField = value
            End Set
        End Property
        
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a credit element with no total child leaves this False and total at 0, so a 0
        ''' total alone does not show whether one was sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                Me.totalFieldSpecified = value
            End Set
        End Property
        
        Public Property due() As Double
            Get
                Return Me.dueField
            End Get
            Set
                Me.dueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dueSpecified() As Boolean
            Get
                Return Me.dueFieldSpecified
            End Get
            Set
                Me.dueFieldSpecified = value
            End Set
        End Property
        
        Public Property currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other amounts, this Double is sent only when amountSpecified is True; a
        ''' negative or zero value is passed through unchanged.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CustomerPaymentDepositList
        
        ''' <summary>
        ''' Written as repeated deposit elements directly inside the list element; Nothing or an
        ''' empty array writes none.
        ''' </summary>
        Private depositField() As CustomerPaymentDeposit
        
        ''' <summary>
        ''' Matches the DefaultValue on replaceAll, so a new deposit list omits the attribute and a
        ''' document without it reads back as True.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        <System.Xml.Serialization.XmlElementAttribute("deposit")>  _
        Public Property deposit() As CustomerPaymentDeposit()
            Get
                Return Me.depositField
            End Get
            Set
                Me.depositField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other two lists, assigning False is the only way to make replaceAll appear
        ''' in the XML.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class CustomerPaymentDeposit
        
        ''' <summary>
        ''' Deposit lines follow the same apply, doc and line pattern as the apply and credit lines,
        ''' each value gated by its own Specified flag.
        ''' </summary>
        Private applyField As Boolean
        
        Private applyFieldSpecified As Boolean
        
        Private docField As Long
        
        Private docFieldSpecified As Boolean
        
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        ''' <summary>
        ''' An unset depositDate holds midnight on 1 January of year 1; depositDateFieldSpecified
        ''' keeps it out of the XML until a date is assigned and flagged.
        ''' </summary>
        Private depositDateField As Date
        
        Private depositDateFieldSpecified As Boolean
        
        Private refNumField As String
        
        Private totalField As Double
        
        Private totalFieldSpecified As Boolean
        
        ''' <summary>
        ''' remaining stands where the apply and credit lines have due, and is paired with
        ''' remainingFieldSpecified in the same way.
        ''' </summary>
        Private remainingField As Double
        
        Private remainingFieldSpecified As Boolean
        
        Private currencyField As String
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Public Property apply() As Boolean
            Get
                Return Me.applyField
            End Get
            Set
                Me.applyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore hides the flag from the XML; the serializer still uses it to include or drop
        ''' the apply element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property applySpecified() As Boolean
            Get
                Return Me.applyFieldSpecified
            End Get
            Set
                Me.applyFieldSpecified = value
            End Set
        End Property
        
        Public Property doc() As Long
            Get
                Return Me.docField
            End Get
            Set
                Me.docField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property docSpecified() As Boolean
            Get
                Return Me.docFieldSpecified
            End Get
            Set
                Me.docFieldSpecified = value
            End Set
        End Property
        
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning depositDate alone is not enough to send it; depositDateSpecified must also be
        ''' set to True.
        ''' </summary>
        Public Property depositDate() As Date
            Get
                Return Me.depositDateField
            End Get
            Set
                Me.depositDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property depositDateSpecified() As Boolean
            Get
                Return Me.depositDateFieldSpecified
            End Get
            Set
                Me.depositDateFieldSpecified = value
            End Set
        End Property
        
        Public Property refNum() As String
            Get
                Return Me.refNumField
            End Get
            Set
                Me.refNumField = value
            End Set
        End Property
        
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                Me.totalFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: remaining = 40 with remainingSpecified = True writes a remaining element
        ''' holding 40, while the same value with the flag False is dropped.
        ''' </summary>
        Public Property remaining() As Double
            Get
                Return Me.remainingField
            End Get
            Set
                Me.remainingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property remainingSpecified() As Boolean
            Get
                Return Me.remainingFieldSpecified
            End Get
            Set
                Me.remainingFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string with no flag, written whenever it is not Nothing.
        ''' </summary>
        Public Property currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On read this becomes True only when an amount element was present, which separates a
        ''' sent 0 from no amount at all.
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
    End Class
    
End Namespace
