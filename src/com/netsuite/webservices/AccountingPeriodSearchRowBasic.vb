' Holds one row of accounting-period search results in a shape the XmlSerializer can read and
' write, under the namespace named in the type attribute. Each of the 16 public properties wraps
' one private array field and does nothing more: the getter hands back the stored array and the
' setter replaces it, with no checks, copying or side effects. Because each property carries
' XmlElementAttribute, the serializer writes one element per array item, all under the property's
' element name, with no wrapping element. The only state is these arrays, and no call order is
' needed beyond filling them before serialization.
Option Strict Off
Option Explicit On

Imports System

Namespace com.netsuite.webservices
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_1.platform.webservices.netsuite.com")>  _
    Public Class AccountingPeriodSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Ten of the sixteen columns, this one included, are boolean columns. A field left Nothing
        ''' and an empty array both make the serializer write no allLocked elements. Reading XML
        ''' with none of them leaves the field Nothing, so readers should test for Nothing before
        ''' indexing.
        ''' </summary>
        Private allLockedField() As SearchColumnBooleanField
        
        Private allowNonGLChangesField() As SearchColumnBooleanField
        
        Private apLockedField() As SearchColumnBooleanField
        
        Private arLockedField() As SearchColumnBooleanField
        
        Private closedField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' The three date columns (closedOnDate, endDate, startDate) share the date field type.
        ''' Each is still an array, so a row may carry several values for one column, one per
        ''' repeated element.
        ''' </summary>
        Private closedOnDateField() As SearchColumnDateField
        
        Private endDateField() As SearchColumnDateField
        
        ''' <summary>
        ''' Two columns, internalId and parent, use the select field type. This differs from the
        ''' boolean and date columns only in element type, not in how the property stores or
        ''' serializes it.
        ''' </summary>
        Private internalIdField() As SearchColumnSelectField
        
        Private isAdjustField() As SearchColumnBooleanField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private isQuarterField() As SearchColumnBooleanField
        
        Private isYearField() As SearchColumnBooleanField
        
        Private parentField() As SearchColumnSelectField
        
        Private payrollLockedField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' This is the only string-typed column in the row.
        ''' </summary>
        Private periodNameField() As SearchColumnStringField
        
        Private startDateField() As SearchColumnDateField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("allLocked")>  _
        Public Property allLocked() As SearchColumnBooleanField()
            Get
                ' The stored array itself is returned, not a copy, so editing its items through
                ' this reference changes this row.
                Return Me.allLockedField
            End Get
            Set
                ' The caller's array is kept by reference. Later changes the caller makes to that
                ' array show up here, and Nothing is accepted.
                Me.allLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("allowNonGLChanges")>  _
        Public Property allowNonGLChanges() As SearchColumnBooleanField()
            Get
                Return Me.allowNonGLChangesField
            End Get
            Set
                Me.allowNonGLChangesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("apLocked")>  _
        Public Property apLocked() As SearchColumnBooleanField()
            Get
                Return Me.apLockedField
            End Get
            Set
                Me.apLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("arLocked")>  _
        Public Property arLocked() As SearchColumnBooleanField()
            Get
                Return Me.arLockedField
            End Get
            Set
                Me.arLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("closed")>  _
        Public Property closed() As SearchColumnBooleanField()
            Get
                Return Me.closedField
            End Get
            Set
                Me.closedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("closedOnDate")>  _
        Public Property closedOnDate() As SearchColumnDateField()
            Get
                ' On deserialization, each closedOnDate element found becomes one item of this
                ' array, in document order.
                Return Me.closedOnDateField
            End Get
            Set
                Me.closedOnDateField = value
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
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                ' The getter returns Nothing until something is assigned or deserialized, so code
                ' reading internalId(0) directly can fail on a row without ids.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isAdjust")>  _
        Public Property isAdjust() As SearchColumnBooleanField()
            Get
                Return Me.isAdjustField
            End Get
            Set
                Me.isAdjustField = value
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
        <System.Xml.Serialization.XmlElementAttribute("isQuarter")>  _
        Public Property isQuarter() As SearchColumnBooleanField()
            Get
                Return Me.isQuarterField
            End Get
            Set
                Me.isQuarterField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isYear")>  _
        Public Property isYear() As SearchColumnBooleanField()
            Get
                Return Me.isYearField
            End Get
            Set
                Me.isYearField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("parent")>  _
        Public Property parent() As SearchColumnSelectField()
            Get
                ' Both select columns behave the same way here. The parent array may hold several
                ' items if the XML repeats the element.
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("payrollLocked")>  _
        Public Property payrollLocked() As SearchColumnBooleanField()
            Get
                Return Me.payrollLockedField
            End Get
            Set
                Me.payrollLockedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("periodName")>  _
        Public Property periodName() As SearchColumnStringField()
            Get
                ' A single string column still comes back as an array, so the value is usually
                ' read as periodName(0) after a length check.
                Return Me.periodNameField
            End Get
            Set
                Me.periodNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("startDate")>  _
        Public Property startDate() As SearchColumnDateField()
            Get
                ' Same pattern as the other date columns: the array reference passes straight
                ' through.
                Return Me.startDateField
            End Get
            Set
                ' Assigning an empty array here has the same serialized effect as assigning
                ' Nothing, because no startDate elements are written either way.
                Me.startDateField = value
            End Set
        End Property
    End Class
    
End Namespace
