' Lists the sixteen reminder lead times offered for a phone call, from zero minutes to one week,
' exchanged as XML enumeration text.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Each name needs its leading underscore because a Visual Basic identifier cannot begin with a
    ''' digit. Members are sorted by character rather than by duration, so _12hours is 2, _15minutes
    ''' is 3 and _5minutes is 14. The integer therefore carries no length of time, and only the name
    ''' does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")> _
    Public Enum PhoneCallReminderMinutes

        '''<remarks/>
        _0minutes

        '''<remarks/>
        _10minutes

        '''<remarks/>
        _12hours

        '''<remarks/>
        _15minutes

        '''<remarks/>
        _1day

        '''<remarks/>
        _1hour

        '''<remarks/>
        _1week

        '''<remarks/>
        _2days

        '''<remarks/>
        _2hours

        '''<remarks/>
        _30minutes

        '''<remarks/>
        _3days

        '''<remarks/>
        _3hours

        '''<remarks/>
        _4hours

        '''<remarks/>
        _5hours

        '''<remarks/>
        _5minutes

        '''<remarks/>
        _8hours
    End Enum

End Namespace
