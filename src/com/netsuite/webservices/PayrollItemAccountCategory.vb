' Classifies a payroll item's account as expense or liability, in the employees lists namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _expense is 0 and is therefore the default. The XML text keeps the leading underscore.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.employees_2025_2.lists.webservices.netsuite.com")> _
    Public Enum PayrollItemAccountCategory

        '''<remarks/>
        _expense

        '''<remarks/>
        _liability
    End Enum

End Namespace
