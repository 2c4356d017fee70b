' Lists the two return authorization statuses this type can carry: pending approval and pending
' receipt.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _pendingApproval is 0. The XML uses "_pendingApproval" or "_pendingReceipt" exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.customers_2025_2.transactions.webservices.netsuite.com")> _
    Public Enum ReturnAuthorizationOrderStatus

        '''<remarks/>
        _pendingApproval

        '''<remarks/>
        _pendingReceipt
    End Enum

End Namespace
