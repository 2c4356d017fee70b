' Says how a sales order line commits inventory: by available quantity, by complete quantity, or
' not at all.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _availableQty is 0 and is the default, while _doNotCommit is 2, so zero does not mean no
    ''' commitment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.sales_2025_2.transactions.webservices.netsuite.com")> _
    Public Enum SalesOrderItemCommitInventory

        '''<remarks/>
        _availableQty

        '''<remarks/>
        _completeQty

        '''<remarks/>
        _doNotCommit
    End Enum

End Namespace
