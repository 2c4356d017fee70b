' Names the four start and finish dependency links between a manufacturing operation task and its
' predecessor.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Members are in alphabetical order, so _finishToFinish is 0 and is also the default. A member
    ''' inserted mid-list would shift the later integers but leave the XML names unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.supplychain_2025_2.lists.webservices.netsuite.com")> _
    Public Enum ManufacturingOperationTaskPredecessorPredecessorType

        '''<remarks/>
        _finishToFinish

        '''<remarks/>
        _finishToStart

        '''<remarks/>
        _startToFinish

        '''<remarks/>
        _startToStart
    End Enum

End Namespace
