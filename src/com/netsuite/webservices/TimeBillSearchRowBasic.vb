' Holds one row of basic search columns for time bill records, shaped for XML serialization
' against the web service's common schema namespace. Each column is a private array with a public
' property that hands the same array back and forth, so reading or replacing a column never copies
' anything. XmlSerializer drives the class: on deserialization it fills the arrays from matching
' child elements, and on serialization it writes them back out. Most columns become repeated
' sibling elements. The custom field list is the one exception, written as a wrapper element
' holding its items.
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
    ''' DesignerCategory("code") makes design tools open the class as plain code.
    ''' DebuggerStepThrough makes the debugger step over these trivial accessors. The XmlType
    ''' namespace puts every element declared here in the common schema namespace, unless an
    ''' attribute says otherwise.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class TimeBillSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Each column field is an array because a search row can return a column more than once. A
        ''' field stays Nothing when the response had no element of that name, so callers must test
        ''' for Nothing before indexing.
        ''' </summary>
        Private breakField() As SearchColumnStringField
        
        Private classField() As SearchColumnSelectField
        
        Private customerField() As SearchColumnSelectField
        
        Private dateField() As SearchColumnDateField
        
        Private dateCreatedField() As SearchColumnDateField
        
        Private departmentField() As SearchColumnSelectField
        
        ''' <summary>
        ''' The column's element type decides how its text is parsed. Duration is read as a double
        ''' column, while the hours column is read as a string column, so the two are not
        ''' interchangeable.
        ''' </summary>
        Private durationDecimalField() As SearchColumnDoubleField
        
        Private employeeField() As SearchColumnSelectField
        
        Private endTimeField() As SearchColumnDateField
        
        Private externalIdField() As SearchColumnStringField
        
        Private hoursField() As SearchColumnStringField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isBillableField() As SearchColumnBooleanField
        
        Private isExemptField() As SearchColumnBooleanField
        
        Private isProductiveField() As SearchColumnBooleanField
        
        Private isUtilizedField() As SearchColumnBooleanField
        
        Private itemField() As SearchColumnStringField
        
        Private lastModifiedField() As SearchColumnDateField
        
        Private locationField() As SearchColumnSelectField
        
        Private memoField() As SearchColumnStringField
        
        Private paidExternallyField() As SearchColumnBooleanField
        
        Private payItemField() As SearchColumnSelectField
        
        Private payrollDateField() As SearchColumnDateField
        
        Private rateField() As SearchColumnDoubleField
        
        Private startTimeField() As SearchColumnDateField
        
        Private statusField() As SearchColumnStringField
        
        Private subsidiaryField() As SearchColumnStringField
        
        Private supervisorApprovalField() As SearchColumnBooleanField
        
        Private temporaryLocalJurisdictionField() As SearchColumnStringField
        
        Private temporaryStateJurisdictionField() As SearchColumnStringField
        
        ''' <summary>
        ''' Type is the only column held as an enum-select field, so its values come from a fixed
        ''' list rather than free text or record references.
        ''' </summary>
        Private typeField() As SearchColumnEnumSelectField
        
        ''' <summary>
        ''' Custom columns live in a single list rather than one field each, so any number of
        ''' account-defined columns can arrive in one row.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("break")>  _
        Public Property [break]() As SearchColumnStringField()
            Get
                ' Returns the stored array itself, so changing its entries changes this row.
                Return Me.breakField
            End Get
            Set
                ' Stores the caller's array as is, with no copy or check; assigning Nothing
                ' removes the column from serialized output.
                Me.breakField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("class")>  _
        Public Property [class]() As SearchColumnSelectField()
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customer")>  _
        Public Property customer() As SearchColumnSelectField()
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("date")>  _
        Public Property [date]() As SearchColumnDateField()
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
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
        <System.Xml.Serialization.XmlElementAttribute("durationDecimal")>  _
        Public Property durationDecimal() As SearchColumnDoubleField()
            Get
                Return Me.durationDecimalField
            End Get
            Set
                Me.durationDecimalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("employee")>  _
        Public Property employee() As SearchColumnSelectField()
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("endTime")>  _
        Public Property endTime() As SearchColumnDateField()
            Get
                Return Me.endTimeField
            End Get
            Set
                Me.endTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnStringField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("hours")>  _
        Public Property hours() As SearchColumnStringField()
            Get
                Return Me.hoursField
            End Get
            Set
                Me.hoursField = value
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
        <System.Xml.Serialization.XmlElementAttribute("isBillable")>  _
        Public Property isBillable() As SearchColumnBooleanField()
            Get
                Return Me.isBillableField
            End Get
            Set
                Me.isBillableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isExempt")>  _
        Public Property isExempt() As SearchColumnBooleanField()
            Get
                Return Me.isExemptField
            End Get
            Set
                Me.isExemptField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isProductive")>  _
        Public Property isProductive() As SearchColumnBooleanField()
            Get
                Return Me.isProductiveField
            End Get
            Set
                Me.isProductiveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isUtilized")>  _
        Public Property isUtilized() As SearchColumnBooleanField()
            Get
                Return Me.isUtilizedField
            End Get
            Set
                Me.isUtilizedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SearchColumnStringField()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lastModified")>  _
        Public Property lastModified() As SearchColumnDateField()
            Get
                Return Me.lastModifiedField
            End Get
            Set
                Me.lastModifiedField = value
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
        <System.Xml.Serialization.XmlElementAttribute("memo")>  _
        Public Property memo() As SearchColumnStringField()
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("paidExternally")>  _
        Public Property paidExternally() As SearchColumnBooleanField()
            Get
                Return Me.paidExternallyField
            End Get
            Set
                Me.paidExternallyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("payItem")>  _
        Public Property payItem() As SearchColumnSelectField()
            Get
                Return Me.payItemField
            End Get
            Set
                Me.payItemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("payrollDate")>  _
        Public Property payrollDate() As SearchColumnDateField()
            Get
                Return Me.payrollDateField
            End Get
            Set
                Me.payrollDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("rate")>  _
        Public Property rate() As SearchColumnDoubleField()
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("startTime")>  _
        Public Property startTime() As SearchColumnDateField()
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("status")>  _
        Public Property status() As SearchColumnStringField()
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnStringField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("supervisorApproval")>  _
        Public Property supervisorApproval() As SearchColumnBooleanField()
            Get
                Return Me.supervisorApprovalField
            End Get
            Set
                Me.supervisorApprovalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("temporaryLocalJurisdiction")>  _
        Public Property temporaryLocalJurisdiction() As SearchColumnStringField()
            Get
                Return Me.temporaryLocalJurisdictionField
            End Get
            Set
                Me.temporaryLocalJurisdictionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("temporaryStateJurisdiction")>  _
        Public Property temporaryStateJurisdiction() As SearchColumnStringField()
            Get
                Return Me.temporaryStateJurisdictionField
            End Get
            Set
                Me.temporaryStateJurisdictionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("type")>  _
        Public Property [type]() As SearchColumnEnumSelectField()
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' Returns the list array directly. It is Nothing when no wrapper was read, but may
                ' be an empty array when the wrapper was present with no items.
                Return Me.customFieldListField
            End Get
            Set
                ' Replacing the list swaps the whole array, and setting Nothing drops the
                ' customFieldList wrapper from output.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
End Namespace
