' Gives a project task's scheduling constraint: as soon as possible, or a fixed start.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _asSoonAsPossible has value 0, so it is what an unassigned field of this type holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")> _
    Public Enum ProjectTaskConstraintType

        '''<remarks/>
        _asSoonAsPossible

        '''<remarks/>
        _fixedStart
    End Enum

End Namespace
