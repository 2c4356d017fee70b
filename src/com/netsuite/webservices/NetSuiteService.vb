Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The NetSuite SOAP client. Url starts from the application setting, and the SOAP headers
    ''' below are sent with every call that names them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="NetSuiteBinding", [Namespace]:="urn:platform_2025_2.webservices.netsuite.com")>  _
    Partial Public Class NetSuiteService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' This is the backing store for preferences. The SoapHeader attributes below name the
        ''' property, so whatever it holds when a call starts becomes that call's preferences
        ''' header.
        ''' </summary>
        Private preferencesField As Global.DorreRia.com.netsuite.webservices.Preferences

        ''' <summary>
        ''' Only search names searchPreferences, so this value reaches no other call in this class.
        ''' </summary>
        Private searchPreferencesField As Global.DorreRia.com.netsuite.webservices.SearchPreferences

        ''' <summary>
        ''' add, delete, search, get and getServerTime all name applicationInfo and tokenPassport,
        ''' but getDataCenterUrls does not.
        ''' </summary>
        Private applicationInfoField As Global.DorreRia.com.netsuite.webservices.ApplicationInfo

        Private tokenPassportField As Global.DorreRia.com.netsuite.webservices.TokenPassport

        ''' <summary>
        ''' Each new instance takes Url from the application settings, and assigning Url later
        ''' redirects every call this instance makes afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = Global.DorreRia.My.MySettings.Default.DorreRia_com_netsuite_webservices_NetSuiteService
        End Sub

        ''' <summary>
        ''' Header values live on the instance and stay between calls, so a value set once is sent
        ''' with each later call that names it, until it is replaced.
        ''' </summary>
        Public Property preferences() As Global.DorreRia.com.netsuite.webservices.Preferences
            Get
                Return Me.preferencesField
            End Get
            Set
                Me.preferencesField = value
            End Set
        End Property

        Public Property searchPreferences() As Global.DorreRia.com.netsuite.webservices.SearchPreferences
            Get
                Return Me.searchPreferencesField
            End Get
            Set
                Me.searchPreferencesField = value
            End Set
        End Property

        Public Property applicationInfo() As Global.DorreRia.com.netsuite.webservices.ApplicationInfo
            Get
                Return Me.applicationInfoField
            End Get
            Set
                Me.applicationInfoField = value
            End Set
        End Property

        Public Property tokenPassport() As Global.DorreRia.com.netsuite.webservices.TokenPassport
            Get
                Return Me.tokenPassportField
            End Get
            Set
                Me.tokenPassportField = value
            End Set
        End Property

        ''' <summary>
        ''' add sends the applicationInfo, tokenPassport and preferences headers, but not
        ''' searchPreferences.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("add", RequestNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function add(ByVal record As Record) As <System.Xml.Serialization.XmlElementAttribute("writeResponse")> WriteResponse
            ' Invoke serializes the argument array by position inside an "add" element in the
            ' messages namespace and posts it to Url. If the server answers with a fault, it
            ' raises SoapException.
            Dim results() As Object = Me.Invoke("add", New Object() {record})
            ' The response has one return part, so results(0) is the writeResponse element. CType
            ' throws InvalidCastException for any other type and passes Nothing through.
            Return CType(results(0),WriteResponse)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("delete", RequestNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function delete(ByVal baseRef As BaseRef, ByVal deletionReason As DeletionReason) As <System.Xml.Serialization.XmlElementAttribute("writeResponse")> WriteResponse
            ' The array order must match the parameter order, baseRef then deletionReason, because
            ' Invoke maps values to parameters by index.
            Dim results() As Object = Me.Invoke("delete", New Object() {baseRef, deletionReason})
            Return CType(results(0),WriteResponse)
        End Function

        ''' <summary>
        ''' This is the one method that also sends searchPreferences, giving it four headers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("searchPreferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("search", RequestNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function search(ByVal searchRecord As SearchRecord) As <System.Xml.Serialization.XmlElementAttribute("searchResult", [Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")> SearchResult
            ' The single result is cast to SearchResult. Its recordList is filled with the record
            ' types that Record's XmlInclude list declares.
            Dim results() As Object = Me.Invoke("search", New Object() {searchRecord})
            Return CType(results(0),SearchResult)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("get", RequestNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [get](ByVal baseRef As BaseRef) As <System.Xml.Serialization.XmlElementAttribute("readResponse")> ReadResponse
            ' The brackets are needed because Get is a VB keyword; the SOAP operation is still
            ' named "get".
            Dim results() As Object = Me.Invoke("get", New Object() {baseRef})
            Return CType(results(0),ReadResponse)
        End Function

        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getServerTime", RequestNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getServerTime() As <System.Xml.Serialization.XmlElementAttribute("getServerTimeResult", [Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")> GetServerTimeResult
            ' New Object(-1) {} has upper bound -1, so the array has zero elements, which matches
            ' the operation's empty parameter list.
            Dim results() As Object = Me.Invoke("getServerTime", New Object(-1) {})
            Return CType(results(0),GetServerTimeResult)
        End Function

        ''' <summary>
        ''' The method has no SoapHeader attributes, so it goes out without tokenPassport,
        ''' applicationInfo or preferences even when these are set. The account string is the whole
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDataCenterUrls", RequestNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2025_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDataCenterUrls(ByVal account As String) As <System.Xml.Serialization.XmlElementAttribute("getDataCenterUrlsResult", [Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")> GetDataCenterUrlsResult
            Dim results() As Object = Me.Invoke("getDataCenterUrls", New Object() {account})
            ' The method only returns the result. It never assigns Url, so a caller must copy the
            ' returned domain to Url for later calls to use it.
            Return CType(results(0),GetDataCenterUrlsResult)
        End Function
    End Class
End Namespace
