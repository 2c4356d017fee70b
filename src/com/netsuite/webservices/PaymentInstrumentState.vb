' Gives the four states a payment instrument can be in: expired, invalid, unknown or verified.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The order is alphabetical, so the zero default is _expired, not _unknown, and an unset field
    ''' reads as expired.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum PaymentInstrumentState

        '''<remarks/>
        _expired

        '''<remarks/>
        _invalid

        '''<remarks/>
        _unknown

        '''<remarks/>
        _verified
    End Enum

End Namespace
