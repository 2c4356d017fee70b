' Gives a recurrence's repeat unit (none, day, week, month or year) in the common platform types
' namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _none is 0, so an unset field reads as _none. The rest rise with span, from _day 1 to _year
    ''' 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")> _
    Public Enum RecurrenceFrequency

        '''<remarks/>
        _none

        '''<remarks/>
        _day

        '''<remarks/>
        _week

        '''<remarks/>
        _month

        '''<remarks/>
        _year
    End Enum

End Namespace
