' Says whether a promotion code may be used many times or only once.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _multipleUses is 0, so unless it is set, a field of this type reads as multiple uses, not
    ''' single use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.marketing_2025_2.lists.webservices.netsuite.com")> _
    Public Enum PromotionCodeUseType

        '''<remarks/>
        _multipleUses

        '''<remarks/>
        _singleUse
    End Enum

End Namespace
