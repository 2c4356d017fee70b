' Names the seven days of the week for recurrence rules, starting with Sunday.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Values run from _sunday 0 to _saturday 6, the same numbering as System.DayOfWeek. The types
    ''' still differ, and text such as "_monday" is what appears in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")> _
    Public Enum RecurrenceDow

        '''<remarks/>
        _sunday

        '''<remarks/>
        _monday

        '''<remarks/>
        _tuesday

        '''<remarks/>
        _wednesday

        '''<remarks/>
        _thursday

        '''<remarks/>
        _friday

        '''<remarks/>
        _saturday
    End Enum

End Namespace
