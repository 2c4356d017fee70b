' Lists the three period kinds used for periodic lot sizing: interval, monthly or weekly.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The values are _interval 0, _monthly 1 and _weekly 2, so comparing them as numbers says
    ''' nothing about period length.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum PeriodicLotSizeType

        '''<remarks/>
        _interval

        '''<remarks/>
        _monthly

        '''<remarks/>
        _weekly
    End Enum

End Namespace
