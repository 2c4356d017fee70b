' Lists four sources for a revenue recognition schedule's interval: dates on the transaction or on
' the sales order, or billing schedule dates on the sales order.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The list is not alphabetical. Values follow the written order, from
    ''' _revRecDatesSpecifiedOnTransaction at 0 to _revRecDatesSpecifiedOnSalesOrder at 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum RevRecScheduleRecogIntervalSrc

        '''<remarks/>
        _revRecDatesSpecifiedOnTransaction

        '''<remarks/>
        _billingScheduleTranDateOnSalesOrder

        '''<remarks/>
        _billingScheduleRevRecDateOnSalesOrder

        '''<remarks/>
        _revRecDatesSpecifiedOnSalesOrder
    End Enum

End Namespace
