' Names the eight operations a payment instrument may support, from authorization to refresh,
' serialized by member name.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' This list is not alphabetical. Values follow the written order: _authorization 0, _capture
    ''' 1, _sale 2, and so on up to _refresh 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum PaymentInstrumentSupportedOperation

        '''<remarks/>
        _authorization

        '''<remarks/>
        _capture

        '''<remarks/>
        _sale

        '''<remarks/>
        _credit

        '''<remarks/>
        _refund

        '''<remarks/>
        _override

        '''<remarks/>
        _void

        '''<remarks/>
        _refresh
    End Enum

End Namespace
