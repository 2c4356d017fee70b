' Names the two ways a location's geolocation is set: from the postal code, or from explicit
' latitude and longitude.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' A field of this type that is never assigned holds 0, which is _deriveFromPostalCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum LocationGeolocationMethod

        '''<remarks/>
        _deriveFromPostalCode

        '''<remarks/>
        _useLatLongCoordinates
    End Enum

End Namespace
