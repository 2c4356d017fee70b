' Lists the twelve card brands a payment card can name, exchanged as XML text in the accounting
' lists namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Names are serialized exactly as written, such as "_masterCard" with its capital C. Values
    ''' run in declaration order, from _amex at 0 to _visa at 11.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum PaymentCardBrand

        '''<remarks/>
        _amex

        '''<remarks/>
        _cirrus

        '''<remarks/>
        _dinersClub

        '''<remarks/>
        _discover

        '''<remarks/>
        _jcb

        '''<remarks/>
        _laser

        '''<remarks/>
        _localCard

        '''<remarks/>
        _maestro

        '''<remarks/>
        _masterCard

        '''<remarks/>
        _solo

        '''<remarks/>
        _unionPay

        '''<remarks/>
        _visa
    End Enum

End Namespace
