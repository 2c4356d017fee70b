' Gives a phone call's priority as high, low or medium, in the scheduling activities namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Alphabetical order puts _high at 0, _low at 1 and _medium at 2, so the numeric order does
    ''' not rank priority.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")> _
    Public Enum PhoneCallPriority

        '''<remarks/>
        _high

        '''<remarks/>
        _low

        '''<remarks/>
        _medium
    End Enum

End Namespace
