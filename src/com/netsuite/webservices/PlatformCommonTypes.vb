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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum DayOfTheWeek
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_sunday")>  _
        _sunday
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_monday")>  _
        _monday
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_tuesday")>  _
        _tuesday
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_wednesday")>  _
        _wednesday
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_thursday")>  _
        _thursday
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_friday")>  _
        _friday
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_saturday")>  _
        _saturday
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum IntercoStatus
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_linked")>  _
        _linked
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_notLinked")>  _
        _notLinked
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum ItemCostEstimateType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_averageCost")>  _
        _averageCost
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_custom")>  _
        _custom
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_derivedFromMemberItems")>  _
        _derivedFromMemberItems
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_itemDefinedCost")>  _
        _itemDefinedCost
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_lastPurchasePrice")>  _
        _lastPurchasePrice
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_preferredVendorRate")>  _
        _preferredVendorRate
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_purchaseOrderRate")>  _
        _purchaseOrderRate
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_purchasePrice")>  _
        _purchasePrice
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum Language
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_englishInternational")>  _
        _englishInternational
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_englishUS")>  _
        _englishUS
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum ShippingCarrier
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_fedexUspsMore")>  _
        _fedexUspsMore
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_ups")>  _
        _ups
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum VsoeDeferral
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_deferBundleUntilDelivered")>  _
        _deferBundleUntilDelivered
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_deferUntilItemDelivered")>  _
        _deferUntilItemDelivered
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum VsoePermitDiscount
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_asAllowed")>  _
        _asAllowed
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_never")>  _
        _never
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum VsoeSopGroup
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_exclude")>  _
        _exclude
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_normal")>  _
        _normal
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_software")>  _
        _software
    End Enum
    
End Namespace
