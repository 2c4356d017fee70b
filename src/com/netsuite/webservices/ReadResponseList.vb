' Groups an overall status with the per-record ReadResponse entries, and is the payload that
' AsyncInitializeListResult exposes.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
Public Class ReadResponseList
    
    Private statusField As Status
    
    Private readResponseField() As ReadResponse
    
    ''' <summary>
    ''' As in ReadResponse, status is placed in the core namespace rather than this class's messages
    ''' namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Property status() As Status
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array flattens it, so each entry becomes a readResponse element directly
    ''' under this one with no wrapper. GetDeletedResult.deletedRecordList, by contrast, does use a
    ''' wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("readResponse")>  _
    Public Property readResponse() As ReadResponse()
        Get
            Return Me.readResponseField
        End Get
        Set
            Me.readResponseField = value
        End Set
    End Property
End Class
End Namespace
