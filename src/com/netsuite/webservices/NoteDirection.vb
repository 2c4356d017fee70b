' Marks a note as incoming or outgoing, in the communication types namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' An unset field holds 0, which is _incoming. The enum itself has no member meaning that no
    ''' direction was given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.communication_2025_2.general.webservices.netsuite.com")> _
    Public Enum NoteDirection

        '''<remarks/>
        _incoming

        '''<remarks/>
        _outgoing
    End Enum

End Namespace
