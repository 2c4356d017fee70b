' Lists four lag measures for manufacturing steps, by quantity or time and absolute or as a
' percentage, exchanged as XML in the supply chain lists namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Values follow declaration order, from _quantity at 0 to _timePercentage at 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.supplychain_2025_2.lists.webservices.netsuite.com")> _
    Public Enum ManufacturingLagType

        '''<remarks/>
        _quantity

        '''<remarks/>
        _quantityPercentage

        '''<remarks/>
        _time

        '''<remarks/>
        _timePercentage
    End Enum

End Namespace
