' Defines the four landed-cost source choices that travel as XML enumeration text in the common
' platform types namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' The XML text is the member name itself, leading underscore included, such as "_manual". An
    ''' unset field holds 0, which is _manual.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")> _
    Public Enum LandedCostSource

        '''<remarks/>
        _manual

        '''<remarks/>
        _otherTransaction

        '''<remarks/>
        _otherTransactionExcludeTax

        '''<remarks/>
        _thisTransaction
    End Enum

End Namespace
