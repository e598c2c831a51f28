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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_1.documents.webservices.netsuite.com")>  _
    Partial Public Class File
        Inherits Record
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.filecabinet_2016_1.documents.webservices.netsuite.com")>  _
    Public Enum FolderFolderType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_appPackages")>  _
        _appPackages
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_attachmentsReceived")>  _
        _attachmentsReceived
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_attachmentsSent")>  _
        _attachmentsSent
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_documentsAndFiles")>  _
        _documentsAndFiles
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_emailTemplates")>  _
        _emailTemplates
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_images")>  _
        _images
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_suitescripts")>  _
        _suitescripts
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_templates")>  _
        _templates
    End Enum
    
End Namespace
