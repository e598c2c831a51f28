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
    ''' Declares the record types the program puts in RecordRef.type, and inventoryTransfer, which
    ''' comes back in the baseRef of an added inventory transfer. A response naming a type not
    ''' declared here cannot be read.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum RecordType
        
        '''<remarks/>
        account
        
        '''<remarks/>
        customer
        
        '''<remarks/>
        department
        
        '''<remarks/>
        inventoryAdjustment
        
        '''<remarks/>
        inventoryItem
        
        '''<remarks/>
        inventoryTransfer
        
        '''<remarks/>
        itemReceipt
        
        '''<remarks/>
        location
        
        '''<remarks/>
        nonInventoryResaleItem
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum SearchRecordType
        
        '''<remarks/>
        account
        
        '''<remarks/>
        customer
        
        '''<remarks/>
        department
        
        '''<remarks/>
        employee
        
        '''<remarks/>
        item
        
        '''<remarks/>
        job
        
        '''<remarks/>
        location
        
        '''<remarks/>
        transaction
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum GetAllRecordType
        
        '''<remarks/>
        budgetCategory
        
        '''<remarks/>
        campaignAudience
        
        '''<remarks/>
        campaignCategory
        
        '''<remarks/>
        currency
        
        '''<remarks/>
        state
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum GetCustomizationType
        
        '''<remarks/>
        crmCustomField
        
        '''<remarks/>
        customList
        
        '''<remarks/>
        customRecordType
        
        '''<remarks/>
        entityCustomField
        
        '''<remarks/>
        itemCustomField
        
        '''<remarks/>
        itemNumberCustomField
        
        '''<remarks/>
        itemOptionCustomField
        
        '''<remarks/>
        otherCustomField
        
        '''<remarks/>
        transactionBodyCustomField
        
        '''<remarks/>
        transactionColumnCustomField
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum InitializeType
        
        '''<remarks/>
        itemReceipt
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum InitializeRefType
        
        '''<remarks/>
        purchaseOrder
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum SearchStringFieldOperator
        
        '''<remarks/>
        hasKeywords
        
        '''<remarks/>
        [is]
        
        '''<remarks/>
        startsWith
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum SearchLongFieldOperator
        
        '''<remarks/>
        between
        
        '''<remarks/>
        empty
        
        '''<remarks/>
        equalTo
        
        '''<remarks/>
        greaterThan
        
        '''<remarks/>
        greaterThanOrEqualTo
        
        '''<remarks/>
        lessThan
        
        '''<remarks/>
        lessThanOrEqualTo
        
        '''<remarks/>
        notBetween
        
        '''<remarks/>
        notEmpty
        
        '''<remarks/>
        notEqualTo
        
        '''<remarks/>
        notGreaterThan
        
        '''<remarks/>
        notGreaterThanOrEqualTo
        
        '''<remarks/>
        notLessThan
        
        '''<remarks/>
        notLessThanOrEqualTo
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum SearchDoubleFieldOperator
        
        '''<remarks/>
        between
        
        '''<remarks/>
        empty
        
        '''<remarks/>
        equalTo
        
        '''<remarks/>
        greaterThan
        
        '''<remarks/>
        greaterThanOrEqualTo
        
        '''<remarks/>
        lessThan
        
        '''<remarks/>
        lessThanOrEqualTo
        
        '''<remarks/>
        notBetween
        
        '''<remarks/>
        notEmpty
        
        '''<remarks/>
        notEqualTo
        
        '''<remarks/>
        notGreaterThan
        
        '''<remarks/>
        notGreaterThanOrEqualTo
        
        '''<remarks/>
        notLessThan
        
        '''<remarks/>
        notLessThanOrEqualTo
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum SearchDateFieldOperator
        
        '''<remarks/>
        after
        
        '''<remarks/>
        before
        
        '''<remarks/>
        empty
        
        '''<remarks/>
        notAfter
        
        '''<remarks/>
        notBefore
        
        '''<remarks/>
        notEmpty
        
        '''<remarks/>
        notOn
        
        '''<remarks/>
        notOnOrAfter
        
        '''<remarks/>
        notOnOrBefore
        
        '''<remarks/>
        notWithin
        
        '''<remarks/>
        [on]
        
        '''<remarks/>
        onOrAfter
        
        '''<remarks/>
        onOrBefore
        
        '''<remarks/>
        within
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum SearchEnumMultiSelectFieldOperator
        
        '''<remarks/>
        anyOf
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum SearchMultiSelectFieldOperator
        
        '''<remarks/>
        anyOf
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum SearchDate
        
        '''<remarks/>
        lastMonth
        
        '''<remarks/>
        lastWeek
        
        '''<remarks/>
        lastYear
        
        '''<remarks/>
        thisMonth
        
        '''<remarks/>
        thisWeek
        
        '''<remarks/>
        thisYear
        
        '''<remarks/>
        today
        
        '''<remarks/>
        tomorrow
        
        '''<remarks/>
        yesterday
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum StatusDetailType
        
        '''<remarks/>
        [ERROR]
        
        '''<remarks/>
        WARN
        
        '''<remarks/>
        INFO
    End Enum
    
    ''' <summary>
    ''' A subset of the service codes: a response whose statusDetail carries a code not declared
    ''' here cannot be read.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum StatusDetailCodeType
        
        '''<remarks/>
        INVALID_KEY_OR_REF
        
        '''<remarks/>
        INVALID_LOGIN
        
        '''<remarks/>
        INVALID_LOGIN_CREDENTIALS
        
        '''<remarks/>
        INVALID_RCRD_TYPE
        
        '''<remarks/>
        RCRD_DSNT_EXIST
        
        '''<remarks/>
        UNEXPECTED_ERROR
        
        '''<remarks/>
        USER_ERROR
        
        '''<remarks/>
        WS_CONCUR_SESSION_DISALLWD
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum AsyncStatusType
        
        '''<remarks/>
        pending
        
        '''<remarks/>
        processing
        
        '''<remarks/>
        finished
        
        '''<remarks/>
        finishedWithErrors
        
        '''<remarks/>
        failed
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum GetSelectValueFilterOperator
        
        '''<remarks/>
        contains
        
        '''<remarks/>
        [is]
        
        '''<remarks/>
        startsWith
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_1.platform.webservices.netsuite.com")>  _
    Public Enum CalendarEventAttendeeResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_accepted")>  _
        _accepted
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_declined")>  _
        _declined
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_noResponse")>  _
        _noResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("_tentative")>  _
        _tentative
    End Enum
    
End Namespace
