' Picks which occurrence of a weekday within a month a recurrence uses: first to fourth, or last.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _first is 0 and _fourth is 3, so each value is one less than its ordinal. _last is 4 and is
    ''' its own member, not a fifth occurrence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")> _
    Public Enum RecurrenceDowim

        '''<remarks/>
        _first

        '''<remarks/>
        _second

        '''<remarks/>
        _third

        '''<remarks/>
        _fourth

        '''<remarks/>
        _last
    End Enum

End Namespace
