' Wraps a remote SOAP service as a client proxy: NetSuiteService inherits SoapHttpClientProtocol,
' and each remote operation appears as a blocking method that calls Invoke plus a BeginX/EndX pair
' that calls BeginInvoke and EndInvoke. All of them return element 0 of the deserialized result
' array, cast to that operation's response type. The seven header fields, exposed through public
' properties, are state shared by every call on an instance: the framework reads them as outgoing
' SOAP headers for each operation whose attributes name them, and fills documentInfo from incoming
' headers. Callers therefore assign the header properties first and then call operations, while
' the three login-style operations take their credentials as a body argument instead. Every
' message is document/literal with wrapped parameters and is posted to the address held in Url
' when the call is made.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over this class's members, and DesignerCategory
    ''' code keeps design tools from treating the class as a designable component. WebServiceBinding
    ''' names the binding, and the namespace, that these operations belong to. XmlInclude registers
    ''' SearchColumnField with the serializers built for this class, so a value of that type held in
    ''' a member declared with one of its base types can be written with an xsi:type attribute and
    ''' read back as the right class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="NetSuiteBinding", [Namespace]:="urn:platform_2016_1.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnField))>  _
    Public Class NetSuiteService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for the applicationInfo header. Every operation in this class names
        ''' applicationInfo in a SoapHeaderAttribute, so whatever object is stored here goes out
        ''' with each request; the framework requires its type to derive from SoapHeader.
        ''' </summary>
        Private applicationInfoField As ApplicationInfo
        
        ''' <summary>
        ''' Backing store for the partnerInfo header, declared by every operation except logout,
        ''' searchMore and searchNext.
        ''' </summary>
        Private partnerInfoField As PartnerInfo
        
        ''' <summary>
        ''' Backing store for the passport header. login, ssoLogin, mapSso, logout, searchMore and
        ''' searchNext don't declare it; all other operations send it when it is set, alongside
        ''' tokenPassport wherever that is declared too, since nothing in this class chooses between
        ''' the two.
        ''' </summary>
        Private passportField As Passport
        
        ''' <summary>
        ''' Backing store for the tokenPassport header. The three login operations, changePassword,
        ''' changeEmail, logout, searchMore and searchNext leave it out; every other operation
        ''' declares it.
        ''' </summary>
        Private tokenPassportField As TokenPassport
        
        ''' <summary>
        ''' Backing store for the preferences header, used by the record, list, lookup and async
        ''' operations. The search family (search, searchMore, searchMoreWithId, searchNext,
        ''' asyncSearch) declares searchPreferences instead, and getServerTime, the login
        ''' operations, changePassword, changeEmail and logout declare neither.
        ''' </summary>
        Private preferencesField As Preferences
        
        ''' <summary>
        ''' Receives the documentInfo header from responses. Every operation that names it declares
        ''' Direction Out, so the framework assigns this field after reading the reply and never
        ''' sends it. The login operations, changePassword, changeEmail and logout don't declare it,
        ''' so those calls leave the field as it was.
        ''' </summary>
        Private documentInfoField As DocumentInfo
        
        ''' <summary>
        ''' Backing store for the searchPreferences header, declared only by search, searchMore,
        ''' searchMoreWithId, searchNext and asyncSearch; other operations never send it, even when
        ''' it is set.
        ''' </summary>
        Private searchPreferencesField As SearchPreferences
        
        ''' <summary>
        ''' The base constructor prepares the SOAP client, and the endpoint is then fixed to one
        ''' address. No header property is given a value, so until the caller assigns them each
        ''' header member is Nothing and contributes no header to requests.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Url is the base class's endpoint property and stays writable, so a caller can point
            ' the instance at another address. Nothing else in this class changes it again.
            Me.Url = "https://webservices.netsuite.com/services/NetSuitePort_2016_1"
        End Sub
        
        ''' <summary>
        ''' Public property over applicationInfoField. The SoapHeaderAttribute strings resolve to
        ''' this member by name, so renaming it would break the header mapping of every operation.
        ''' Setting it to Nothing stops the header from being sent on later calls.
        ''' </summary>
        Public Property applicationInfo() As ApplicationInfo
            Get
                Return Me.applicationInfoField
            End Get
            Set
                Me.applicationInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for partnerInfo. The object assigned is held by reference and serialized
        ''' again on each later declaring call until it is replaced.
        ''' </summary>
        Public Property partnerInfo() As PartnerInfo
            Get
                Return Me.partnerInfoField
            End Get
            Set
                Me.partnerInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Header property for passport. Inside login, the parameter of the same name shadows this
        ''' property, so login's body credentials and this header are independent values.
        ''' </summary>
        Public Property passport() As Passport
            Get
                Return Me.passportField
            End Get
            Set
                Me.passportField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Header property for tokenPassport. The same object is serialized again on every
        ''' declaring call until the property is reassigned.
        ''' </summary>
        Public Property tokenPassport() As TokenPassport
            Get
                Return Me.tokenPassportField
            End Get
            Set
                Me.tokenPassportField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Header property for preferences, read on each call that declares it and ignored by the
        ''' search family, which uses searchPreferences.
        ''' </summary>
        Public Property preferences() As Preferences
            Get
                Return Me.preferencesField
            End Get
            Set
                Me.preferencesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the last documentInfo header read from a response. Assigning it has no effect on
        ''' requests, because every mapping for it is Out-only.
        ''' </summary>
        Public Property documentInfo() As DocumentInfo
            Get
                Return Me.documentInfoField
            End Get
            Set
                Me.documentInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Header property for searchPreferences. Only the five search operations read it; all
        ''' other operations ignore it.
        ''' </summary>
        Public Property searchPreferences() As SearchPreferences
            Get
                Return Me.searchPreferencesField
            End Get
            Set
                Me.searchPreferencesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declares only the applicationInfo and partnerInfo headers; credentials go in the body as
        ''' the passport argument, so the passport header property needn't be set. Wrapped literal
        ''' style turns the call into a login element in the messages namespace with one passport
        ''' child and sends login as the SOAPAction. The answer is read from the sessionResponse
        ''' child of the loginResponse wrapper instead of the default loginResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("login", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function login(ByVal passport As Passport) As <System.Xml.Serialization.XmlElementAttribute("sessionResponse")> SessionResponse
            ' The string must equal this VB method's name: Invoke looks up the attributes and
            ' parameter list of the method with that name, then pairs array elements with
            ' parameters by position. Here passport is the parameter, not the header property.
            Dim results() As Object = Me.Invoke("login", New Object() {passport})
            ' Invoke puts the return value at index 0, ahead of any ByRef values, and this method
            ' has none. A SOAP fault surfaces as a SoapException from Invoke before this line.
            ' CType passes Nothing through unchanged, and a value of another type would raise
            ' InvalidCastException.
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of login. It has no SOAP attributes because BeginInvoke resolves the
        ''' metadata by the name login, so it inherits the headers and element names declared on the
        ''' blocking method. callback runs when the reply arrives, and asyncState comes back as the
        ''' AsyncState of the returned IAsyncResult.
        ''' </summary>
        Public Function Beginlogin(ByVal passport As Passport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("login", New Object() {passport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult that Beginlogin returned on this same instance. EndInvoke
        ''' waits until the request completes, rethrows any fault or transport error, and
        ''' deserializes with the operation recorded at Begin time. A result from another
        ''' operation's Begin method therefore fails the cast unless that operation also returns a
        ''' SessionResponse.
        ''' </summary>
        Public Function Endlogin(ByVal asyncResult As System.IAsyncResult) As SessionResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Same two headers as login. The body carries one ssoPassport element and the reply is a
        ''' sessionResponse element, so login, ssoLogin and mapSso all hand back the same
        ''' SessionResponse type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("ssoLogin", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ssoLogin(ByVal ssoPassport As SsoPassport) As <System.Xml.Serialization.XmlElementAttribute("sessionResponse")> SessionResponse
            ' ssoLogin is both the name of the method whose metadata is looked up and, through the
            ' attribute, the SOAPAction and request element; the one-element array matches the
            ' single parameter.
            Dim results() As Object = Me.Invoke("ssoLogin", New Object() {ssoPassport})
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Starts ssoLogin without blocking; pair it with EndssoLogin on the same instance.
        ''' </summary>
        Public Function BeginssoLogin(ByVal ssoPassport As SsoPassport, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ssoLogin", New Object() {ssoPassport}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginssoLogin and, like the blocking call, returns element 0 as a
        ''' SessionResponse.
        ''' </summary>
        Public Function EndssoLogin(ByVal asyncResult As System.IAsyncResult) As SessionResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Sends only the applicationInfo and partnerInfo headers, with one ssoCredentials element
        ''' in the body and a sessionResponse element in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("mapSso", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mapSso(ByVal ssoCredentials As SsoCredentials) As <System.Xml.Serialization.XmlElementAttribute("sessionResponse")> SessionResponse
            ' One argument slot for ssoCredentials, matching the single parameter.
            Dim results() As Object = Me.Invoke("mapSso", New Object() {ssoCredentials})
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Async start for mapSso; the callback and state arguments come after the operation's own
        ''' argument.
        ''' </summary>
        Public Function BeginmapSso(ByVal ssoCredentials As SsoCredentials, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("mapSso", New Object() {ssoCredentials}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginmapSso call and casts its first result to SessionResponse.
        ''' </summary>
        Public Function EndmapSso(ByVal asyncResult As System.IAsyncResult) As SessionResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Declares partnerInfo, applicationInfo and passport but not tokenPassport, so a token
        ''' assigned on the instance is not sent here. The parameter's XmlElementAttribute puts it
        ''' on the wire as a changePassword element, giving a changePassword wrapper with a
        ''' changePassword child; the VB name changePassword1 never appears in the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("changePassword", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function changePassword(<System.Xml.Serialization.XmlElementAttribute("changePassword")> ByVal changePassword1 As ChangePassword) As <System.Xml.Serialization.XmlElementAttribute("sessionResponse")> SessionResponse
            ' changePassword1 fills the only argument slot; its element name comes from the
            ' parameter attribute, not from this variable name.
            Dim results() As Object = Me.Invoke("changePassword", New Object() {changePassword1})
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' The async form declares no attribute on changePassword1, because BeginInvoke takes the
        ''' wire name from the blocking method's parameter.
        ''' </summary>
        Public Function BeginchangePassword(ByVal changePassword1 As ChangePassword, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("changePassword", New Object() {changePassword1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SessionResponse for a BeginchangePassword call once the reply has arrived.
        ''' </summary>
        Public Function EndchangePassword(ByVal asyncResult As System.IAsyncResult) As SessionResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Same header set as changePassword; the order in which header attributes are listed has
        ''' no effect. The changeEmail1 parameter goes on the wire as changeEmail, inside a
        ''' changeEmail wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("changeEmail", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function changeEmail(<System.Xml.Serialization.XmlElementAttribute("changeEmail")> ByVal changeEmail1 As ChangeEmail) As <System.Xml.Serialization.XmlElementAttribute("sessionResponse")> SessionResponse
            ' One slot, carrying changeEmail1 as the changeEmail element.
            Dim results() As Object = Me.Invoke("changeEmail", New Object() {changeEmail1})
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Async changeEmail, using the blocking method's headers and element names.
        ''' </summary>
        Public Function BeginchangeEmail(ByVal changeEmail1 As ChangeEmail, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("changeEmail", New Object() {changeEmail1}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault the service returned while BeginchangeEmail was pending, then casts
        ''' element 0.
        ''' </summary>
        Public Function EndchangeEmail(ByVal asyncResult As System.IAsyncResult) As SessionResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Declares only applicationInfo, so passport, token and partner headers stay off the wire
        ''' even when set, and documentInfo is left untouched. The operation has no body parameters;
        ''' its reply is read from a sessionResponse element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("logout", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function logout() As <System.Xml.Serialization.XmlElementAttribute("sessionResponse")> SessionResponse
            ' New Object(-1) {} is a zero-length array (upper bound -1), matching the empty
            ' parameter list; Invoke still returns a result array whose first slot holds the
            ' reply.
            Dim results() As Object = Me.Invoke("logout", New Object(-1) {})
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Beginlogout takes only callback and state, and passes the same empty argument array.
        ''' </summary>
        Public Function Beginlogout(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("logout", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a Beginlogout call; as in the blocking form, results(0) holds the SessionResponse.
        ''' </summary>
        Public Function Endlogout(ByVal asyncResult As System.IAsyncResult) As SessionResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SessionResponse)
        End Function
        
        ''' <summary>
        ''' Sends preferences, tokenPassport, partnerInfo, passport and applicationInfo, and reads
        ''' documentInfo back. This is the header set shared by most record, list and lookup
        ''' operations below; searchPreferences is not among them. The body is an add element with
        ''' one record child, and the reply is read from writeResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("add", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo")>  _
        Public Function add(ByVal record As Record) As <System.Xml.Serialization.XmlElementAttribute("writeResponse")> WriteResponse
            ' One argument slot; the Record value is serialized as the record child of the add
            ' element.
            Dim results() As Object = Me.Invoke("add", New Object() {record})
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Async add; Endadd must receive the IAsyncResult returned here.
        ''' </summary>
        Public Function Beginadd(ByVal record As Record, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("add", New Object() {record}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the add reply and casts it to WriteResponse; a SOAP fault returned by the
        ''' service surfaces here rather than at Beginadd.
        ''' </summary>
        Public Function Endadd(ByVal asyncResult As System.IAsyncResult) As WriteResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Same header set as add. The body holds two children inside a delete element, in declared
        ''' order: baseRef, then deletionReason. The reply is a writeResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("delete", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function delete(ByVal baseRef As BaseRef, ByVal deletionReason As DeletionReason) As <System.Xml.Serialization.XmlElementAttribute("writeResponse")> WriteResponse
            ' Array order must match the parameter order, because Invoke pairs values with
            ' parameters by position; {deletionReason, baseRef} would set each value against the
            ' other's type and fail to serialize.
            Dim results() As Object = Me.Invoke("delete", New Object() {baseRef, deletionReason})
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Begindelete keeps the same argument order, with callback and asyncState after the two
        ''' operation arguments.
        ''' </summary>
        Public Function Begindelete(ByVal baseRef As BaseRef, ByVal deletionReason As DeletionReason, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("delete", New Object() {baseRef, deletionReason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes Begindelete and returns its WriteResponse.
        ''' </summary>
        Public Function Enddelete(ByVal asyncResult As System.IAsyncResult) As WriteResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Sends passport, applicationInfo, partnerInfo, searchPreferences and tokenPassport, and
        ''' reads documentInfo back. It does not declare preferences, so only searchPreferences
        ''' shapes the request. The return attribute sets only a namespace, so the element keeps its
        ''' default name, searchResult (method name plus Result), placed in the core namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("searchPreferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("search", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function search(ByVal searchRecord As SearchRecord) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> SearchResult
            ' One slot carrying the SearchRecord criteria.
            Dim results() As Object = Me.Invoke("search", New Object() {searchRecord})
            Return CType(results(0),SearchResult)
        End Function
        
        ''' <summary>
        ''' Async form of search, with the same header set and return element.
        ''' </summary>
        Public Function Beginsearch(ByVal searchRecord As SearchRecord, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("search", New Object() {searchRecord}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SearchResult of a Beginsearch call.
        ''' </summary>
        Public Function Endsearch(ByVal asyncResult As System.IAsyncResult) As SearchResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SearchResult)
        End Function
        
        ''' <summary>
        ''' Declares just searchPreferences, applicationInfo and documentInfo, so no passport,
        ''' tokenPassport or partnerInfo header goes out; the only body value is pageIndex. The
        ''' return element is named searchResult explicitly, because the default would be
        ''' searchMoreResult, so search and searchMore read the same element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("searchPreferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchMore", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function searchMore(ByVal pageIndex As Integer) As <System.Xml.Serialization.XmlElementAttribute("searchResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> SearchResult
            ' pageIndex is boxed as an Integer and sent as given; this method doesn't check its
            ' range, so 0 or a negative value reaches the service unchanged.
            Dim results() As Object = Me.Invoke("searchMore", New Object() {pageIndex})
            Return CType(results(0),SearchResult)
        End Function
        
        ''' <summary>
        ''' Async searchMore; pageIndex comes before callback and asyncState.
        ''' </summary>
        Public Function BeginsearchMore(ByVal pageIndex As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("searchMore", New Object() {pageIndex}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts the finished searchMore reply to SearchResult.
        ''' </summary>
        Public Function EndsearchMore(ByVal asyncResult As System.IAsyncResult) As SearchResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SearchResult)
        End Function
        
        ''' <summary>
        ''' Unlike searchMore and searchNext, this declares passport, tokenPassport and partnerInfo
        ''' as well as searchPreferences and applicationInfo, and reads documentInfo back;
        ''' preferences is not declared. The body carries searchId, then pageIndex, and the reply is
        ''' the same searchResult element as in the other search calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("searchPreferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchMoreWithId", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function searchMoreWithId(ByVal searchId As String, ByVal pageIndex As Integer) As <System.Xml.Serialization.XmlElementAttribute("searchResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> SearchResult
            ' Two slots in declared order, the string first: for example, ("abc", 2) becomes a
            ' searchId child holding abc followed by a pageIndex child holding 2.
            Dim results() As Object = Me.Invoke("searchMoreWithId", New Object() {searchId, pageIndex})
            Return CType(results(0),SearchResult)
        End Function
        
        ''' <summary>
        ''' The Begin form keeps searchId before pageIndex.
        ''' </summary>
        Public Function BeginsearchMoreWithId(ByVal searchId As String, ByVal pageIndex As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("searchMoreWithId", New Object() {searchId, pageIndex}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends BeginsearchMoreWithId and returns its SearchResult.
        ''' </summary>
        Public Function EndsearchMoreWithId(ByVal asyncResult As System.IAsyncResult) As SearchResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SearchResult)
        End Function
        
        ''' <summary>
        ''' Declares the same narrow header set as searchMore (documentInfo incoming,
        ''' searchPreferences, applicationInfo) and takes no body values; the reply again comes from
        ''' an explicitly named searchResult element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("searchPreferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchNext", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function searchNext() As <System.Xml.Serialization.XmlElementAttribute("searchResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> SearchResult
            ' Zero-length argument array for an operation without parameters.
            Dim results() As Object = Me.Invoke("searchNext", New Object(-1) {})
            Return CType(results(0),SearchResult)
        End Function
        
        ''' <summary>
        ''' Async searchNext; only callback and state are needed.
        ''' </summary>
        Public Function BeginsearchNext(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("searchNext", New Object(-1) {}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SearchResult once BeginsearchNext completes.
        ''' </summary>
        Public Function EndsearchNext(ByVal asyncResult As System.IAsyncResult) As SearchResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),SearchResult)
        End Function
        
        ''' <summary>
        ''' Sends passport, tokenPassport, applicationInfo, preferences and partnerInfo, and reads
        ''' documentInfo back, the same as add. The body is likewise one record child, and the reply
        ''' is read from writeResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("update", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function update(ByVal record As Record) As <System.Xml.Serialization.XmlElementAttribute("writeResponse")> WriteResponse
            ' One slot carrying the Record to update, serialized as the record child of the update
            ' element.
            Dim results() As Object = Me.Invoke("update", New Object() {record})
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Async update, using the blocking method's headers.
        ''' </summary>
        Public Function Beginupdate(ByVal record As Record, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("update", New Object() {record}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the WriteResponse for Beginupdate.
        ''' </summary>
        Public Function Endupdate(ByVal asyncResult As System.IAsyncResult) As WriteResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Same headers and body layout as update and add; only the SOAPAction and wrapper name,
        ''' upsert, differ, and the reply is again writeResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("upsert", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function upsert(ByVal record As Record) As <System.Xml.Serialization.XmlElementAttribute("writeResponse")> WriteResponse
            ' The string upsert selects this method's metadata; the single slot carries record.
            Dim results() As Object = Me.Invoke("upsert", New Object() {record})
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Async upsert; pair it with Endupsert.
        ''' </summary>
        Public Function Beginupsert(ByVal record As Record, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("upsert", New Object() {record}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the WriteResponse for Beginupsert.
        ''' </summary>
        Public Function Endupsert(ByVal asyncResult As System.IAsyncResult) As WriteResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Sends the same headers as add. The parameter attribute names each array item record,
        ''' with no enclosing array element: an array of three records becomes three sibling record
        ''' elements directly under addList, and an empty array leaves addList without children. The
        ''' reply is a single writeResponseList element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("addList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function addList(<System.Xml.Serialization.XmlElementAttribute("record")> ByVal record() As Record) As <System.Xml.Serialization.XmlElementAttribute("writeResponseList")> WriteResponseList
            ' New Object() {record} has length 1 and holds the whole Record array as its one
            ' argument, matching the single array parameter; the items are not spread across
            ' separate slots.
            Dim results() As Object = Me.Invoke("addList", New Object() {record})
            Return CType(results(0),WriteResponseList)
        End Function
        
        ''' <summary>
        ''' Async addList, with the same array layout.
        ''' </summary>
        Public Function BeginaddList(ByVal record() As Record, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("addList", New Object() {record}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the WriteResponseList for BeginaddList.
        ''' </summary>
        Public Function EndaddList(ByVal asyncResult As System.IAsyncResult) As WriteResponseList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponseList)
        End Function
        
        ''' <summary>
        ''' Same headers as add. Each BaseRef in the array becomes a repeated baseRef element,
        ''' followed by one deletionReason element, all inside deleteList; the reply is
        ''' writeResponseList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("deleteList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function deleteList(<System.Xml.Serialization.XmlElementAttribute("baseRef")> ByVal baseRef() As BaseRef, ByVal deletionReason As DeletionReason) As <System.Xml.Serialization.XmlElementAttribute("writeResponseList")> WriteResponseList
            ' Two slots: the whole BaseRef array first and deletionReason second, matching the
            ' parameter order.
            Dim results() As Object = Me.Invoke("deleteList", New Object() {baseRef, deletionReason})
            Return CType(results(0),WriteResponseList)
        End Function
        
        ''' <summary>
        ''' Async deleteList, with the same argument order.
        ''' </summary>
        Public Function BegindeleteList(ByVal baseRef() As BaseRef, ByVal deletionReason As DeletionReason, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("deleteList", New Object() {baseRef, deletionReason}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the WriteResponseList for BegindeleteList.
        ''' </summary>
        Public Function EnddeleteList(ByVal asyncResult As System.IAsyncResult) As WriteResponseList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponseList)
        End Function
        
        ''' <summary>
        ''' Same headers and array layout as addList: each item is a record element under
        ''' updateList, and the reply is writeResponseList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("updateList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function updateList(<System.Xml.Serialization.XmlElementAttribute("record")> ByVal record() As Record) As <System.Xml.Serialization.XmlElementAttribute("writeResponseList")> WriteResponseList
            ' The Record array travels as a single argument slot.
            Dim results() As Object = Me.Invoke("updateList", New Object() {record})
            Return CType(results(0),WriteResponseList)
        End Function
        
        ''' <summary>
        ''' Async updateList.
        ''' </summary>
        Public Function BeginupdateList(ByVal record() As Record, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("updateList", New Object() {record}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the WriteResponseList for BeginupdateList.
        ''' </summary>
        Public Function EndupdateList(ByVal asyncResult As System.IAsyncResult) As WriteResponseList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponseList)
        End Function
        
        ''' <summary>
        ''' Same headers as addList, listed in a different order with no effect; the record items
        ''' repeat under upsertList, and the reply is writeResponseList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("upsertList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport")>  _
        Public Function upsertList(<System.Xml.Serialization.XmlElementAttribute("record")> ByVal record() As Record) As <System.Xml.Serialization.XmlElementAttribute("writeResponseList")> WriteResponseList
            ' Single slot holding the Record array.
            Dim results() As Object = Me.Invoke("upsertList", New Object() {record})
            Return CType(results(0),WriteResponseList)
        End Function
        
        Public Function BeginupsertList(ByVal record() As Record, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("upsertList", New Object() {record}, callback, asyncState)
        End Function
        
        Public Function EndupsertList(ByVal asyncResult As System.IAsyncResult) As WriteResponseList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponseList)
        End Function
        
        ''' <summary>
        ''' The brackets in [get] let a VB keyword serve as the method name; the name is still get,
        ''' which is the string Invoke looks up and the request element name. It sends the add
        ''' header set, the body holds one baseRef child, and the reply comes from readResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("get", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [get](ByVal baseRef As BaseRef) As <System.Xml.Serialization.XmlElementAttribute("readResponse")> ReadResponse
            ' Invoke is given get, matching the method name without brackets.
            Dim results() As Object = Me.Invoke("get", New Object() {baseRef})
            Return CType(results(0),ReadResponse)
        End Function
        
        ''' <summary>
        ''' Async get; the plain name Beginget needs no brackets.
        ''' </summary>
        Public Function Beginget(ByVal baseRef As BaseRef, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("get", New Object() {baseRef}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Casts the finished get reply to ReadResponse.
        ''' </summary>
        Public Function Endget(ByVal asyncResult As System.IAsyncResult) As ReadResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ReadResponse)
        End Function
        
        ''' <summary>
        ''' Same headers as get. Each BaseRef becomes a repeated baseRef element under getList, and
        ''' the reply is read from readResponseList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
        Public Function getList(<System.Xml.Serialization.XmlElementAttribute("baseRef")> ByVal baseRef() As BaseRef) As <System.Xml.Serialization.XmlElementAttribute("readResponseList")> ReadResponseList
            ' One slot holding the BaseRef array.
            Dim results() As Object = Me.Invoke("getList", New Object() {baseRef})
            Return CType(results(0),ReadResponseList)
        End Function
        
        Public Function BegingetList(ByVal baseRef() As BaseRef, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getList", New Object() {baseRef}, callback, asyncState)
        End Function
        
        Public Function EndgetList(ByVal asyncResult As System.IAsyncResult) As ReadResponseList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ReadResponseList)
        End Function
        
        ''' <summary>
        ''' Same headers as get, with one GetAllRecord body value. The return attribute sets only
        ''' the core namespace, so the element keeps its default name, getAllResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getAll", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAll(ByVal record As GetAllRecord) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetAllResult
            ' Single slot for the GetAllRecord.
            Dim results() As Object = Me.Invoke("getAll", New Object() {record})
            Return CType(results(0),GetAllResult)
        End Function
        
        ''' <summary>
        ''' Async getAll; EndgetAll must receive the result returned here.
        ''' </summary>
        Public Function BegingetAll(ByVal record As GetAllRecord, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAll", New Object() {record}, callback, asyncState)
        End Function
        
        Public Function EndgetAll(ByVal asyncResult As System.IAsyncResult) As GetAllResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetAllResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get, with one GetSavedSearchRecord value; the reply element keeps the
        ''' default name getSavedSearchResult, in the core namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getSavedSearch", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSavedSearch(ByVal record As GetSavedSearchRecord) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetSavedSearchResult
            ' Single slot for the GetSavedSearchRecord.
            Dim results() As Object = Me.Invoke("getSavedSearch", New Object() {record})
            Return CType(results(0),GetSavedSearchResult)
        End Function
        
        Public Function BegingetSavedSearch(ByVal record As GetSavedSearchRecord, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getSavedSearch", New Object() {record}, callback, asyncState)
        End Function
        
        Public Function EndgetSavedSearch(ByVal asyncResult As System.IAsyncResult) As GetSavedSearchResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetSavedSearchResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get. The body values, in order, are customizationType and
        ''' includeInactives; the Boolean is a value type, so False is written as a false element
        ''' rather than left out. The reply element is getCustomizationIdResult, in the core
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCustomizationId", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCustomizationId(ByVal customizationType As CustomizationType, ByVal includeInactives As Boolean) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetCustomizationIdResult
            ' Two slots; includeInactives is boxed as a Boolean after customizationType.
            Dim results() As Object = Me.Invoke("getCustomizationId", New Object() {customizationType, includeInactives})
            Return CType(results(0),GetCustomizationIdResult)
        End Function
        
        ''' <summary>
        ''' The Begin form keeps customizationType before includeInactives.
        ''' </summary>
        Public Function BegingetCustomizationId(ByVal customizationType As CustomizationType, ByVal includeInactives As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCustomizationId", New Object() {customizationType, includeInactives}, callback, asyncState)
        End Function
        
        Public Function EndgetCustomizationId(ByVal asyncResult As System.IAsyncResult) As GetCustomizationIdResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetCustomizationIdResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get. One InitializeRecord goes in the body, and the reply uses the
        ''' readResponse element and ReadResponse type that get also returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("initialize", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function initialize(ByVal initializeRecord As InitializeRecord) As <System.Xml.Serialization.XmlElementAttribute("readResponse")> ReadResponse
            ' Single slot for the InitializeRecord.
            Dim results() As Object = Me.Invoke("initialize", New Object() {initializeRecord})
            Return CType(results(0),ReadResponse)
        End Function
        
        Public Function Begininitialize(ByVal initializeRecord As InitializeRecord, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("initialize", New Object() {initializeRecord}, callback, asyncState)
        End Function
        
        Public Function Endinitialize(ByVal asyncResult As System.IAsyncResult) As ReadResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ReadResponse)
        End Function
        
        ''' <summary>
        ''' Same headers as get. Each InitializeRecord repeats as an initializeRecord element under
        ''' initializeList, and the reply is readResponseList, the same shape getList returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("initializeList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function initializeList(<System.Xml.Serialization.XmlElementAttribute("initializeRecord")> ByVal initializeRecord() As InitializeRecord) As <System.Xml.Serialization.XmlElementAttribute("readResponseList")> ReadResponseList
            ' One slot holding the InitializeRecord array.
            Dim results() As Object = Me.Invoke("initializeList", New Object() {initializeRecord})
            Return CType(results(0),ReadResponseList)
        End Function
        
        Public Function BegininitializeList(ByVal initializeRecord() As InitializeRecord, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("initializeList", New Object() {initializeRecord}, callback, asyncState)
        End Function
        
        Public Function EndinitializeList(ByVal asyncResult As System.IAsyncResult) As ReadResponseList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ReadResponseList)
        End Function
        
        ''' <summary>
        ''' Same headers as get. The body order is fieldDescription, then pageIndex; the reply keeps
        ''' the default element name getSelectValueResult, in the core namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getSelectValue", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSelectValue(ByVal fieldDescription As GetSelectValueFieldDescription, ByVal pageIndex As Integer) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetSelectValueResult
            ' pageIndex follows fieldDescription, as in the parameter list.
            Dim results() As Object = Me.Invoke("getSelectValue", New Object() {fieldDescription, pageIndex})
            Return CType(results(0),GetSelectValueResult)
        End Function
        
        Public Function BegingetSelectValue(ByVal fieldDescription As GetSelectValueFieldDescription, ByVal pageIndex As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getSelectValue", New Object() {fieldDescription, pageIndex}, callback, asyncState)
        End Function
        
        Public Function EndgetSelectValue(ByVal asyncResult As System.IAsyncResult) As GetSelectValueResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetSelectValueResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get, with one ItemAvailabilityFilter value; the reply element is
        ''' getItemAvailabilityResult, in the core namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getItemAvailability", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getItemAvailability(ByVal itemAvailabilityFilter As ItemAvailabilityFilter) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetItemAvailabilityResult
            ' Single slot for the filter.
            Dim results() As Object = Me.Invoke("getItemAvailability", New Object() {itemAvailabilityFilter})
            Return CType(results(0),GetItemAvailabilityResult)
        End Function
        
        Public Function BegingetItemAvailability(ByVal itemAvailabilityFilter As ItemAvailabilityFilter, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getItemAvailability", New Object() {itemAvailabilityFilter}, callback, asyncState)
        End Function
        
        Public Function EndgetItemAvailability(ByVal asyncResult As System.IAsyncResult) As GetItemAvailabilityResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetItemAvailabilityResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get, listed in another order. One BudgetExchangeRateFilter value goes in
        ''' the body, and getBudgetExchangeRateResult is read from the core namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getBudgetExchangeRate", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport")>  _
        Public Function getBudgetExchangeRate(ByVal budgetExchangeRateFilter As BudgetExchangeRateFilter) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetBudgetExchangeRateResult
            ' Single slot for the BudgetExchangeRateFilter.
            Dim results() As Object = Me.Invoke("getBudgetExchangeRate", New Object() {budgetExchangeRateFilter})
            Return CType(results(0),GetBudgetExchangeRateResult)
        End Function
        
        Public Function BegingetBudgetExchangeRate(ByVal budgetExchangeRateFilter As BudgetExchangeRateFilter, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getBudgetExchangeRate", New Object() {budgetExchangeRateFilter}, callback, asyncState)
        End Function
        
        Public Function EndgetBudgetExchangeRate(ByVal asyncResult As System.IAsyncResult) As GetBudgetExchangeRateResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetBudgetExchangeRateResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get. The body holds one ConsolidatedExchangeRateFilter, and the reply
        ''' element is getConsolidatedExchangeRateResult, in the core namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getConsolidatedExchangeRate", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo")>  _
        Public Function getConsolidatedExchangeRate(ByVal consolidatedExchangeRateFilter As ConsolidatedExchangeRateFilter) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetConsolidatedExchangeRateResult
            ' Single slot for the ConsolidatedExchangeRateFilter.
            Dim results() As Object = Me.Invoke("getConsolidatedExchangeRate", New Object() {consolidatedExchangeRateFilter})
            Return CType(results(0),GetConsolidatedExchangeRateResult)
        End Function
        
        Public Function BegingetConsolidatedExchangeRate(ByVal consolidatedExchangeRateFilter As ConsolidatedExchangeRateFilter, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getConsolidatedExchangeRate", New Object() {consolidatedExchangeRateFilter}, callback, asyncState)
        End Function
        
        Public Function EndgetConsolidatedExchangeRate(ByVal asyncResult As System.IAsyncResult) As GetConsolidatedExchangeRateResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetConsolidatedExchangeRateResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get. The body holds one CurrencyRateFilter, and the reply element is
        ''' getCurrencyRateResult, in the core namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCurrencyRate", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo")>  _
        Public Function getCurrencyRate(ByVal currencyRateFilter As CurrencyRateFilter) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetCurrencyRateResult
            ' Single slot for the CurrencyRateFilter.
            Dim results() As Object = Me.Invoke("getCurrencyRate", New Object() {currencyRateFilter})
            Return CType(results(0),GetCurrencyRateResult)
        End Function
        
        Public Function BegingetCurrencyRate(ByVal currencyRateFilter As CurrencyRateFilter, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getCurrencyRate", New Object() {currencyRateFilter}, callback, asyncState)
        End Function
        
        Public Function EndgetCurrencyRate(ByVal asyncResult As System.IAsyncResult) As GetCurrencyRateResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetCurrencyRateResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get, with the account string as the body. This method only returns the
        ''' result and never changes Url, so pointing the instance at another address is left to the
        ''' caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDataCenterUrls", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
        Public Function getDataCenterUrls(ByVal account As String) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetDataCenterUrlsResult
            ' The account string fills the only slot.
            Dim results() As Object = Me.Invoke("getDataCenterUrls", New Object() {account})
            Return CType(results(0),GetDataCenterUrlsResult)
        End Function
        
        Public Function BegingetDataCenterUrls(ByVal account As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getDataCenterUrls", New Object() {account}, callback, asyncState)
        End Function
        
        Public Function EndgetDataCenterUrls(ByVal asyncResult As System.IAsyncResult) As GetDataCenterUrlsResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetDataCenterUrlsResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get. There are three body values, in order: fields, filters, pageIndex.
        ''' The reply keeps the default name getPostingTransactionSummaryResult, in the core
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPostingTransactionSummary", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo")>  _
        Public Function getPostingTransactionSummary(ByVal fields As PostingTransactionSummaryField, ByVal filters As PostingTransactionSummaryFilter, ByVal pageIndex As Integer) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetPostingTransactionSummaryResult
            ' Three slots in declared order; swapping fields and filters would mismatch their
            ' types.
            Dim results() As Object = Me.Invoke("getPostingTransactionSummary", New Object() {fields, filters, pageIndex})
            Return CType(results(0),GetPostingTransactionSummaryResult)
        End Function
        
        ''' <summary>
        ''' The Begin form keeps the same three-value order ahead of callback and asyncState.
        ''' </summary>
        Public Function BegingetPostingTransactionSummary(ByVal fields As PostingTransactionSummaryField, ByVal filters As PostingTransactionSummaryFilter, ByVal pageIndex As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getPostingTransactionSummary", New Object() {fields, filters, pageIndex}, callback, asyncState)
        End Function
        
        Public Function EndgetPostingTransactionSummary(ByVal asyncResult As System.IAsyncResult) As GetPostingTransactionSummaryResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetPostingTransactionSummaryResult)
        End Function
        
        ''' <summary>
        ''' Sends applicationInfo, partnerInfo, passport and tokenPassport, and reads documentInfo
        ''' back, but does not declare preferences. There are no body values, and the reply element
        ''' is getServerTimeResult, in the core namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getServerTime", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
        Public Function getServerTime() As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetServerTimeResult
            ' Zero-length argument array, as for logout and searchNext.
            Dim results() As Object = Me.Invoke("getServerTime", New Object(-1) {})
            Return CType(results(0),GetServerTimeResult)
        End Function
        
        ''' <summary>
        ''' Async getServerTime; only callback and state are passed.
        ''' </summary>
        Public Function BegingetServerTime(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getServerTime", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndgetServerTime(ByVal asyncResult As System.IAsyncResult) As GetServerTimeResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetServerTimeResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get, with one AttachReference value; the reply is read from
        ''' writeResponse, like the single-record writes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("attach", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function attach(ByVal attachReference As AttachReference) As <System.Xml.Serialization.XmlElementAttribute("writeResponse")> WriteResponse
            ' Single slot for the AttachReference.
            Dim results() As Object = Me.Invoke("attach", New Object() {attachReference})
            Return CType(results(0),WriteResponse)
        End Function
        
        Public Function Beginattach(ByVal attachReference As AttachReference, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("attach", New Object() {attachReference}, callback, asyncState)
        End Function
        
        Public Function Endattach(ByVal asyncResult As System.IAsyncResult) As WriteResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Same headers as get, with one DetachReference value; the reply is writeResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("detach", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo")>  _
        Public Function detach(ByVal detachReference As DetachReference) As <System.Xml.Serialization.XmlElementAttribute("writeResponse")> WriteResponse
            ' Single slot for the DetachReference.
            Dim results() As Object = Me.Invoke("detach", New Object() {detachReference})
            Return CType(results(0),WriteResponse)
        End Function
        
        Public Function Begindetach(ByVal detachReference As DetachReference, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("detach", New Object() {detachReference}, callback, asyncState)
        End Function
        
        Public Function Enddetach(ByVal asyncResult As System.IAsyncResult) As WriteResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Same headers as get, with one UpdateInviteeStatusReference; the reply is writeResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("updateInviteeStatus", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo")>  _
        Public Function updateInviteeStatus(ByVal updateInviteeStatusReference As UpdateInviteeStatusReference) As <System.Xml.Serialization.XmlElementAttribute("writeResponse")> WriteResponse
            ' Single slot for the reference.
            Dim results() As Object = Me.Invoke("updateInviteeStatus", New Object() {updateInviteeStatusReference})
            Return CType(results(0),WriteResponse)
        End Function
        
        Public Function BeginupdateInviteeStatus(ByVal updateInviteeStatusReference As UpdateInviteeStatusReference, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("updateInviteeStatus", New Object() {updateInviteeStatusReference}, callback, asyncState)
        End Function
        
        Public Function EndupdateInviteeStatus(ByVal asyncResult As System.IAsyncResult) As WriteResponse
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponse)
        End Function
        
        ''' <summary>
        ''' Same headers as get. Each array item repeats as an updateInviteeStatusReference element,
        ''' and the reply is writeResponseList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("updateInviteeStatusList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo")>  _
        Public Function updateInviteeStatusList(<System.Xml.Serialization.XmlElementAttribute("updateInviteeStatusReference")> ByVal updateInviteeStatusReference() As UpdateInviteeStatusReference) As <System.Xml.Serialization.XmlElementAttribute("writeResponseList")> WriteResponseList
            ' One slot holding the whole reference array.
            Dim results() As Object = Me.Invoke("updateInviteeStatusList", New Object() {updateInviteeStatusReference})
            Return CType(results(0),WriteResponseList)
        End Function
        
        Public Function BeginupdateInviteeStatusList(ByVal updateInviteeStatusReference() As UpdateInviteeStatusReference, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("updateInviteeStatusList", New Object() {updateInviteeStatusReference}, callback, asyncState)
        End Function
        
        Public Function EndupdateInviteeStatusList(ByVal asyncResult As System.IAsyncResult) As WriteResponseList
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),WriteResponseList)
        End Function
        
        ''' <summary>
        ''' A separate remote operation, not the client-side BeginaddList: the body uses the same
        ''' repeated record layout as addList, but the reply is an asyncStatusResult element in the
        ''' core namespace, cast to AsyncStatusResult. The headers are as for addList. It has its
        ''' own Begin/End pair, so the client can also wait on it without blocking.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("asyncAddList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences")>  _
        Public Function asyncAddList(<System.Xml.Serialization.XmlElementAttribute("record")> ByVal record() As Record) As <System.Xml.Serialization.XmlElementAttribute("asyncStatusResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> AsyncStatusResult
            ' Single slot holding the Record array, as in addList.
            Dim results() As Object = Me.Invoke("asyncAddList", New Object() {record})
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Client-side non-blocking start of the asyncAddList operation; this and the service-side
        ''' asynchrony are independent of each other.
        ''' </summary>
        Public Function BeginasyncAddList(ByVal record() As Record, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("asyncAddList", New Object() {record}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the AsyncStatusResult once BeginasyncAddList completes.
        ''' </summary>
        Public Function EndasyncAddList(ByVal asyncResult As System.IAsyncResult) As AsyncStatusResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Counterpart of updateList, with the same headers and repeated record elements, replying
        ''' with asyncStatusResult instead of writeResponseList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("asyncUpdateList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asyncUpdateList(<System.Xml.Serialization.XmlElementAttribute("record")> ByVal record() As Record) As <System.Xml.Serialization.XmlElementAttribute("asyncStatusResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> AsyncStatusResult
            ' Single slot holding the Record array.
            Dim results() As Object = Me.Invoke("asyncUpdateList", New Object() {record})
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        Public Function BeginasyncUpdateList(ByVal record() As Record, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("asyncUpdateList", New Object() {record}, callback, asyncState)
        End Function
        
        Public Function EndasyncUpdateList(ByVal asyncResult As System.IAsyncResult) As AsyncStatusResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Counterpart of upsertList, with the same headers and record layout; the reply is
        ''' asyncStatusResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("asyncUpsertList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport")>  _
        Public Function asyncUpsertList(<System.Xml.Serialization.XmlElementAttribute("record")> ByVal record() As Record) As <System.Xml.Serialization.XmlElementAttribute("asyncStatusResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> AsyncStatusResult
            ' Single slot holding the Record array.
            Dim results() As Object = Me.Invoke("asyncUpsertList", New Object() {record})
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        Public Function BeginasyncUpsertList(ByVal record() As Record, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("asyncUpsertList", New Object() {record}, callback, asyncState)
        End Function
        
        Public Function EndasyncUpsertList(ByVal asyncResult As System.IAsyncResult) As AsyncStatusResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Counterpart of deleteList: repeated baseRef elements, then deletionReason, with the same
        ''' headers; the reply is asyncStatusResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("asyncDeleteList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport")>  _
        Public Function asyncDeleteList(<System.Xml.Serialization.XmlElementAttribute("baseRef")> ByVal baseRef() As BaseRef, ByVal deletionReason As DeletionReason) As <System.Xml.Serialization.XmlElementAttribute("asyncStatusResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> AsyncStatusResult
            ' The BaseRef array goes in slot 0 and deletionReason in slot 1.
            Dim results() As Object = Me.Invoke("asyncDeleteList", New Object() {baseRef, deletionReason})
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        Public Function BeginasyncDeleteList(ByVal baseRef() As BaseRef, ByVal deletionReason As DeletionReason, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("asyncDeleteList", New Object() {baseRef, deletionReason}, callback, asyncState)
        End Function
        
        Public Function EndasyncDeleteList(ByVal asyncResult As System.IAsyncResult) As AsyncStatusResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Counterpart of getList: repeated baseRef elements and the same headers; the reply is
        ''' asyncStatusResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("asyncGetList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences")>  _
        Public Function asyncGetList(<System.Xml.Serialization.XmlElementAttribute("baseRef")> ByVal baseRef() As BaseRef) As <System.Xml.Serialization.XmlElementAttribute("asyncStatusResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> AsyncStatusResult
            ' One slot holding the BaseRef array.
            Dim results() As Object = Me.Invoke("asyncGetList", New Object() {baseRef})
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        Public Function BeginasyncGetList(ByVal baseRef() As BaseRef, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("asyncGetList", New Object() {baseRef}, callback, asyncState)
        End Function
        
        Public Function EndasyncGetList(ByVal asyncResult As System.IAsyncResult) As AsyncStatusResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Counterpart of initializeList: repeated initializeRecord elements and the same headers;
        ''' the reply is asyncStatusResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("asyncInitializeList", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo")>  _
        Public Function asyncInitializeList(<System.Xml.Serialization.XmlElementAttribute("initializeRecord")> ByVal initializeRecord() As InitializeRecord) As <System.Xml.Serialization.XmlElementAttribute("asyncStatusResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> AsyncStatusResult
            ' One slot holding the InitializeRecord array.
            Dim results() As Object = Me.Invoke("asyncInitializeList", New Object() {initializeRecord})
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        Public Function BeginasyncInitializeList(ByVal initializeRecord() As InitializeRecord, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("asyncInitializeList", New Object() {initializeRecord}, callback, asyncState)
        End Function
        
        Public Function EndasyncInitializeList(ByVal asyncResult As System.IAsyncResult) As AsyncStatusResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Counterpart of search: it declares searchPreferences rather than preferences, along with
        ''' passport, applicationInfo, tokenPassport and partnerInfo, and reads documentInfo back;
        ''' the reply is asyncStatusResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("asyncSearch", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("searchPreferences")>  _
        Public Function asyncSearch(ByVal searchRecord As SearchRecord) As <System.Xml.Serialization.XmlElementAttribute("asyncStatusResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> AsyncStatusResult
            ' Single slot for the SearchRecord criteria.
            Dim results() As Object = Me.Invoke("asyncSearch", New Object() {searchRecord})
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        Public Function BeginasyncSearch(ByVal searchRecord As SearchRecord, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("asyncSearch", New Object() {searchRecord}, callback, asyncState)
        End Function
        
        Public Function EndasyncSearch(ByVal asyncResult As System.IAsyncResult) As AsyncStatusResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get. The body order is jobId, then pageIndex, and the reply is read from
        ''' an asyncResult element, without the core namespace override that the status calls carry.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getAsyncResult", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo")>  _
        Public Function getAsyncResult(ByVal jobId As String, ByVal pageIndex As Integer) As <System.Xml.Serialization.XmlElementAttribute("asyncResult")> AsyncResult
            ' The jobId string goes first and pageIndex second.
            Dim results() As Object = Me.Invoke("getAsyncResult", New Object() {jobId, pageIndex})
            Return CType(results(0),AsyncResult)
        End Function
        
        ''' <summary>
        ''' The Begin form keeps jobId before pageIndex.
        ''' </summary>
        Public Function BegingetAsyncResult(ByVal jobId As String, ByVal pageIndex As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getAsyncResult", New Object() {jobId, pageIndex}, callback, asyncState)
        End Function
        
        Public Function EndgetAsyncResult(ByVal asyncResult As System.IAsyncResult) As AsyncResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AsyncResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get, with jobId as the only body value; the reply is an
        ''' asyncStatusResult element in the core namespace, the same type the async operations
        ''' return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("checkAsyncStatus", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo")>  _
        Public Function checkAsyncStatus(ByVal jobId As String) As <System.Xml.Serialization.XmlElementAttribute("asyncStatusResult", [Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> AsyncStatusResult
            ' Single slot for jobId.
            Dim results() As Object = Me.Invoke("checkAsyncStatus", New Object() {jobId})
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Async checkAsyncStatus; pair it with EndcheckAsyncStatus on the same instance.
        ''' </summary>
        Public Function BegincheckAsyncStatus(ByVal jobId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("checkAsyncStatus", New Object() {jobId}, callback, asyncState)
        End Function
        
        Public Function EndcheckAsyncStatus(ByVal asyncResult As System.IAsyncResult) As AsyncStatusResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AsyncStatusResult)
        End Function
        
        ''' <summary>
        ''' Same headers as get. The body order is getDeletedFilter, then pageIndex; the reply
        ''' element is getDeletedResult, in the core namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("partnerInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("documentInfo", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDeleted", RequestNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_1.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("passport")>  _
        Public Function getDeleted(ByVal getDeletedFilter As GetDeletedFilter, ByVal pageIndex As Integer) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_1.platform.webservices.netsuite.com")> GetDeletedResult
            ' Two slots, with the filter first and pageIndex second.
            Dim results() As Object = Me.Invoke("getDeleted", New Object() {getDeletedFilter, pageIndex})
            Return CType(results(0),GetDeletedResult)
        End Function
        
        ''' <summary>
        ''' The Begin form keeps the filter before pageIndex.
        ''' </summary>
        Public Function BegingetDeleted(ByVal getDeletedFilter As GetDeletedFilter, ByVal pageIndex As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("getDeleted", New Object() {getDeletedFilter, pageIndex}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the GetDeletedResult once BegingetDeleted completes.
        ''' </summary>
        Public Function EndgetDeleted(ByVal asyncResult As System.IAsyncResult) As GetDeletedResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),GetDeletedResult)
        End Function
    End Class
    
End Namespace
