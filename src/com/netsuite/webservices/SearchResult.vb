' Holds one page of search output as XmlSerializer data: a status, paging counters, a search
' identifier, and lists of records and search rows. Each Integer counter is paired with an
' XmlIgnore'd Specified flag. An Integer cannot be Nothing, so the serializer writes the element
' only when the flag is True, and it sets the flag to True when it reads the element. Code that
' builds or reads a result must therefore set or check the flag together with the value.
Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")>  _
    Public Class SearchResult
        
        Private statusField As Status
        
        ''' <summary>
        ''' Zero alone is ambiguous here: it is either a real count of zero or a missing element.
        ''' totalRecordsSpecified tells the two apart.
        ''' </summary>
        Private totalRecordsField As Integer
        
        Private totalRecordsFieldSpecified As Boolean
        
        Private pageSizeField As Integer
        
        ''' <summary>
        ''' Setting pageSize alone does not put it on the wire. While this flag is False, a pageSize
        ''' of 50 is left out of the output.
        ''' </summary>
        Private pageSizeFieldSpecified As Boolean
        
        Private totalPagesField As Integer
        
        Private totalPagesFieldSpecified As Boolean
        
        ''' <summary>
        ''' When read from XML without a pageIndex element, this stays at 0 and pageIndexSpecified
        ''' stays False.
        ''' </summary>
        Private pageIndexField As Integer
        
        Private pageIndexFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a String, so it needs no Specified flag. A Nothing value omits the element.
        ''' </summary>
        Private searchIdField As String
        
        ''' <summary>
        ''' Serialized as a recordList wrapper element with one record child per item. The getter
        ''' returns the stored array itself, so changes to its items are seen by every holder of
        ''' this object.
        ''' </summary>
        Private recordListField() As Record
        
        ''' <summary>
        ''' Uses the same wrapper layout as recordList, with searchRow children. A Nothing array
        ''' writes no wrapper element at all.
        ''' </summary>
        Private searchRowListField() As SearchRow
        
        '''<remarks/>
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageSizeSpecified() As Boolean
            Get
                Return Me.pageSizeFieldSpecified
            End Get
            Set
                Me.pageSizeFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalPages() As Integer
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalPagesSpecified() As Boolean
            Get
                Return Me.totalPagesFieldSpecified
            End Get
            Set
                Me.totalPagesFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pageIndex() As Integer
            Get
                Return Me.pageIndexField
            End Get
            Set
                Me.pageIndexField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageIndexSpecified() As Boolean
            Get
                Return Me.pageIndexFieldSpecified
            End Get
            Set
                Me.pageIndexFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchId() As String
            Get
                Return Me.searchIdField
            End Get
            Set
                Me.searchIdField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("record", IsNullable:=false)>  _
        Public Property recordList() As Record()
            Get
                Return Me.recordListField
            End Get
            Set
                Me.recordListField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("searchRow", IsNullable:=false)>  _
        Public Property searchRowList() As SearchRow()
            Get
                Return Me.searchRowListField
            End Get
            Set
                Me.searchRowListField = Value
            End Set
        End Property
    End Class
    
End Namespace
