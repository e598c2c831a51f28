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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CrmCustomField
        Inherits CustomFieldType
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordCustomField
        Inherits CustomFieldType
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class EntityCustomField
        Inherits CustomFieldType
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class ItemCustomField
        Inherits CustomFieldType
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class ItemNumberCustomField
        Inherits CustomFieldType
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class ItemOptionCustomField
        Inherits CustomFieldType
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class OtherCustomField
        Inherits CustomFieldType
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class TransactionBodyCustomField
        Inherits CustomFieldType
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class TransactionColumnCustomField
        Inherits CustomFieldType
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordTypePermissions
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomRecordTypeSublists
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_1.setup.webservices.netsuite.com")>  _
    Partial Public Class CustomTransactionLine
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.customization_2016_1.setup.webservices.netsuite.com")>  _
    Public Enum CustomizationFieldType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_checkBox")>  _
        _checkBox
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_currency")>  _
        _currency
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_date")>  _
        _date
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_datetime")>  _
        _datetime
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_decimalNumber")>  _
        _decimalNumber
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_document")>  _
        _document
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_eMailAddress")>  _
        _eMailAddress
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_freeFormText")>  _
        _freeFormText
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_help")>  _
        _help
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_hyperlink")>  _
        _hyperlink
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_image")>  _
        _image
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_inlineHTML")>  _
        _inlineHTML
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_integerNumber")>  _
        _integerNumber
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_listRecord")>  _
        _listRecord
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_longText")>  _
        _longText
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_multipleSelect")>  _
        _multipleSelect
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_password")>  _
        _password
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_percent")>  _
        _percent
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_phoneNumber")>  _
        _phoneNumber
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_richText")>  _
        _richText
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_textArea")>  _
        _textArea
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_timeOfDay")>  _
        _timeOfDay
    End Enum
    
End Namespace
