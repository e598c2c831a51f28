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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:general_2016_1.transactions.webservices.netsuite.com")>  _
    Partial Public Class StatisticalJournalEntryLine
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Public Enum DemandPlanCalendarType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_daily")>  _
        _daily
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_monthly")>  _
        _monthly
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_weekly")>  _
        _weekly
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Public Enum DemandPlanMonth
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_january")>  _
        _january
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_february")>  _
        _february
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_march")>  _
        _march
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_april")>  _
        _april
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_may")>  _
        _may
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_june")>  _
        _june
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_july")>  _
        _july
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_august")>  _
        _august
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_september")>  _
        _september
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_october")>  _
        _october
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_november")>  _
        _november
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_december")>  _
        _december
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.demandplanning_2016_1.transactions.webservices.netsuite.com")>  _
    Public Enum ItemSupplyPlanOrderType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_purchaseOrder")>  _
        _purchaseOrder
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_transferOrder")>  _
        _transferOrder
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_workOrder")>  _
        _workOrder
    End Enum
    
End Namespace
