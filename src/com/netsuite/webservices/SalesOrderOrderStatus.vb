' Lists the nine statuses a sales order can report, from pending approval through fulfillment and
' billing to closed, plus cancelled and undefined.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Values follow the written order, not the names: _pendingApproval 0, _cancelled 2, _closed 7,
    ''' _undefined 8. Because _undefined is last, an unset field reads as _pendingApproval, not
    ''' _undefined.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.sales_2025_2.transactions.webservices.netsuite.com")> _
    Public Enum SalesOrderOrderStatus

        '''<remarks/>
        _pendingApproval

        '''<remarks/>
        _pendingFulfillment

        '''<remarks/>
        _cancelled

        '''<remarks/>
        _partiallyFulfilled

        '''<remarks/>
        _pendingBillingPartFulfilled

        '''<remarks/>
        _pendingBilling

        '''<remarks/>
        _fullyBilled

        '''<remarks/>
        _closed

        '''<remarks/>
        _undefined
    End Enum

End Namespace
