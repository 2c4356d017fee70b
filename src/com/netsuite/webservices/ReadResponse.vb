' Pairs the status of reading one record with the record itself; this is the unit that
' ReadResponseList repeats.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
Public Class ReadResponse
    
    Private statusField As Status
    
    Private recordField As Record
    
    ''' <summary>
    ''' The class sits in the messages namespace, but the status element is forced into the core
    ''' namespace where Status is defined. Without this override, status would be written and
    ''' expected under the messages namespace instead. The record element stays in the messages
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
    
    Public Property record() As Record
        Get
            Return Me.recordField
        End Get
        Set
            Me.recordField = value
        End Set
    End Property
End Class
End Namespace
