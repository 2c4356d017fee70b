' Says which kind of purchase order a sales order line creates: drop shipment or special order.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _dropShipment is 0, and the enum has no member for creating none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.sales_2025_2.transactions.webservices.netsuite.com")> _
    Public Enum SalesOrderItemCreatePo

        '''<remarks/>
        _dropShipment

        '''<remarks/>
        _specialOrder
    End Enum

End Namespace
