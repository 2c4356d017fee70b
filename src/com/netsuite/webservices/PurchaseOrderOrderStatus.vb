' Lists the eight statuses a purchase order can report, from supervisor approval through receipt
' and billing to closed, in the purchases transactions namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Values are assigned by position, with _closed at 0 and _rejectedBySupervisor at 7. They are
    ''' neither lifecycle order nor strictly alphabetical, since _pendingBillingPartiallyReceived
    ''' (3) comes before _pendingBilling (4).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.purchases_2025_2.transactions.webservices.netsuite.com")> _
    Public Enum PurchaseOrderOrderStatus

        '''<remarks/>
        _closed

        '''<remarks/>
        _fullyBilled

        '''<remarks/>
        _partiallyReceived

        '''<remarks/>
        _pendingBillingPartiallyReceived

        '''<remarks/>
        _pendingBilling

        '''<remarks/>
        _pendingReceipt

        '''<remarks/>
        _pendingSupervisorApproval

        '''<remarks/>
        _rejectedBySupervisor
    End Enum

End Namespace
