' Tells store locations from warehouse locations, using a two-member enumeration serialized by
' name.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The serialized text is "_store" or "_warehouse". The underscore is part of the wire value,
    ''' so renaming a member changes the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum LocationType

        '''<remarks/>
        _store

        '''<remarks/>
        _warehouse
    End Enum

End Namespace
