' Chooses how a sales order is handled: processed, recorded as an external event, or saved only.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _process is 0, so an unassigned field reads as _process rather than _saveOnly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.sales_2025_2.transactions.webservices.netsuite.com")> _
    Public Enum SalesOrderHandlingMode

        '''<remarks/>
        _process

        '''<remarks/>
        _recordExternalEvent

        '''<remarks/>
        _saveOnly
    End Enum

End Namespace
