' Gives revenue commitment progress: committed, partially committed or pending commitment.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Alphabetical order makes _committed 0 and _pendingCommitment 2, so an unset field reads as
    ''' committed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")> _
    Public Enum RevenueCommitStatus

        '''<remarks/>
        _committed

        '''<remarks/>
        _partiallyCommitted

        '''<remarks/>
        _pendingCommitment
    End Enum

End Namespace
