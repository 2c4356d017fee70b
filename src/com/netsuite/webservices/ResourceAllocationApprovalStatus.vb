' Gives a resource allocation's approval state: approved, pending approval or rejected.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Alphabetical order gives _approved the value 0, so an unset field reads as approved rather
    ''' than pending.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")> _
    Public Enum ResourceAllocationApprovalStatus

        '''<remarks/>
        _approved

        '''<remarks/>
        _pendingApproval

        '''<remarks/>
        _rejected
    End Enum

End Namespace
