' Tells credit cards from debit cards with a two-member XML enumeration.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The zero default is _credit. The XML text must match "_credit" or "_debit" exactly,
    ''' including case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum PaymentCardType

        '''<remarks/>
        _credit

        '''<remarks/>
        _debit
    End Enum

End Namespace
