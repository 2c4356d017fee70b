' Chooses how a phone call reminder is delivered: by e-mail or by popup window.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The XML text is "_eMail" with a capital M, and _eMail is also the zero default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")> _
    Public Enum PhoneCallReminderType

        '''<remarks/>
        _eMail

        '''<remarks/>
        _popupWindow
    End Enum

End Namespace
