' Names the four kinds of item a presentation can hold, in the common platform types namespace.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Values 0 to 3 run _fileCabinetItem, _informationItem, _item, _presentationCategory. The XML
    ''' uses those names with the underscore.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")> _
    Public Enum PresentationItemType

        '''<remarks/>
        _fileCabinetItem

        '''<remarks/>
        _informationItem

        '''<remarks/>
        _item

        '''<remarks/>
        _presentationCategory
    End Enum

End Namespace
