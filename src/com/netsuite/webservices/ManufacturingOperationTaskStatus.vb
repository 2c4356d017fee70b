' Tracks a manufacturing operation task as completed, in progress or not started, serialized by
' member name.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The order is alphabetical rather than by progress, so _completed is 0 and _notStarted is 2,
    ''' and the integers say nothing about how far a task has gone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.supplychain_2025_2.lists.webservices.netsuite.com")> _
    Public Enum ManufacturingOperationTaskStatus

        '''<remarks/>
        _completed

        '''<remarks/>
        _inProgress

        '''<remarks/>
        _notStarted
    End Enum

End Namespace
