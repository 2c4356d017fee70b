' Names the four start and finish dependency links between a project task and its predecessor.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The member names and order match the manufacturing operation task predecessor list, so the
    ''' integers line up. They are still separate types in different XML namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")> _
    Public Enum ProjectTaskPredecessorPredecessorType

        '''<remarks/>
        _finishToFinish

        '''<remarks/>
        _finishToStart

        '''<remarks/>
        _startToFinish

        '''<remarks/>
        _startToStart
    End Enum

End Namespace
