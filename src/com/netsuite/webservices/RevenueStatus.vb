' Gives revenue status as pending, in progress, completed or on revenue commitment.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Values follow the written order, not the alphabet: _pending 0, _inProgress 1, _completed 2,
    ''' _onRevCommitment 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")> _
    Public Enum RevenueStatus

        '''<remarks/>
        _pending

        '''<remarks/>
        _inProgress

        '''<remarks/>
        _completed

        '''<remarks/>
        _onRevCommitment
    End Enum

End Namespace
