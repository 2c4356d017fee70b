' Says whether a resource allocation is measured in hours or as a percentage of time.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _hours is 0 and is therefore the default. The XML text is "_hours" or "_percentOfTime".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")> _
    Public Enum ResourceAllocationAllocationUnit

        '''<remarks/>
        _hours

        '''<remarks/>
        _percentOfTime
    End Enum

End Namespace
