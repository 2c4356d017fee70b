' Tracks a project task as completed, in progress or not started, in the scheduling activities
' namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Alphabetical order makes _completed 0, and therefore the default, and _notStarted 2, so the
    ''' integers do not follow task progress.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")> _
    Public Enum ProjectTaskStatus

        '''<remarks/>
        _completed

        '''<remarks/>
        _inProgress

        '''<remarks/>
        _notStarted
    End Enum

End Namespace
