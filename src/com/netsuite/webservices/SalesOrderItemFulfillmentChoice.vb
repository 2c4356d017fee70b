' Chooses whether a sales order line is shipped or picked up in store.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _ship is 0 and is therefore the default. The XML text is "_ship" or "_storePickup".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.sales_2025_2.transactions.webservices.netsuite.com")> _
    Public Enum SalesOrderItemFulfillmentChoice

        '''<remarks/>
        _ship

        '''<remarks/>
        _storePickup
    End Enum

End Namespace
