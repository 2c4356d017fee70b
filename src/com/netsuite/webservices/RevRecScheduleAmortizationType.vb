' Says whether a revenue recognition schedule amortizes in a standard or a variable way.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _standard is 0 and is therefore the zero default. The member name, underscore included, is
    ''' the XML text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum RevRecScheduleAmortizationType

        '''<remarks/>
        _standard

        '''<remarks/>
        _variable
    End Enum

End Namespace
