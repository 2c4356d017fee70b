' Says whether a promotion code's discount applies to all sales or only to the first sale.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _allSales is 0 and is therefore the value of an unset field. The XML carries "_allSales" or
    ''' "_firstSaleOnly".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.marketing_2025_2.lists.webservices.netsuite.com")> _
    Public Enum PromotionCodeApplyDiscountTo

        '''<remarks/>
        _allSales

        '''<remarks/>
        _firstSaleOnly
    End Enum

End Namespace
