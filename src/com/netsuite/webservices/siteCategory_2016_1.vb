' Describes the site categories attached to a file, as XmlSerializer data. FileSiteCategoryList
' holds the FileSiteCategory entries together with a replaceAll attribute that starts as true and
' is declared true as its default. Each entry links a category and a website by RecordRef, with an
' optional isDefault flag. Only isDefault, being a Boolean, needs a Specified companion before it
' is written.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_1.documents.webservices.netsuite.com")>  _
    Public Class FileSiteCategoryList
        
        ''' <summary>
        ''' Each entry is written as its own siteCategory element directly inside the list element,
        ''' in array order.
        ''' </summary>
        Private siteCategoryField() As FileSiteCategory
        
        ''' <summary>
        ''' Left out of the output while it is True because of DefaultValue(true), so only an
        ''' explicit False reaches the XML.
        ''' </summary>
        Private replaceAllField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("siteCategory")>  _
        Public Property siteCategory() As FileSiteCategory()
            Get
                Return Me.siteCategoryField
            End Get
            Set
                Me.siteCategoryField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = Value
            End Set
        End Property
        
        Public Sub New()
            MyBase.New
            ' This matches the field to the declared default. A new list that is never changed
            ' writes no replaceAll attribute, and it reads back as True.
            Me.replaceAllField = true
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_1.documents.webservices.netsuite.com")>  _
    Public Class FileSiteCategory
        
        Private isDefaultField As Boolean
        
        ''' <summary>
        ''' While isDefaultSpecified is False, an isDefault of True is not written, so marking a
        ''' default category needs both setters.
        ''' </summary>
        Private isDefaultFieldSpecified As Boolean
        
        Private categoryField As RecordRef
        
        ''' <summary>
        ''' A plain string kept beside the category reference; nothing here keeps the two
        ''' consistent.
        ''' </summary>
        Private categoryDescriptionField As String
        
        Private websiteField As RecordRef
        
        '''<remarks/>
        Public Property isDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isDefaultSpecified() As Boolean
            Get
                Return Me.isDefaultFieldSpecified
            End Get
            Set
                Me.isDefaultFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As RecordRef
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property categoryDescription() As String
            Get
                Return Me.categoryDescriptionField
            End Get
            Set
                Me.categoryDescriptionField = Value
            End Set
        End Property
        
        '''<remarks/>
        Public Property website() As RecordRef
            Get
                Return Me.websiteField
            End Get
            Set
                Me.websiteField = Value
            End Set
        End Property
    End Class
    
End Namespace
