' Defines the four region settings a location can have for automatic assignment, serialized as XML
' text in the accounting lists namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Members carry the values 0 to 3 in declaration order, but XML uses the names, so reordering
    ''' them changes the stored integers and not the wire text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum LocationAutoAssignmentRegionSetting

        '''<remarks/>
        _allowSpecifiedRegionsOnly

        '''<remarks/>
        _allowWorldwide

        '''<remarks/>
        _allowWorldwideExceptExcludedRegions

        '''<remarks/>
        _disallow
    End Enum

End Namespace
