' Carries the result of an asynchronous initialize-list job as one nested ReadResponseList. It is
' one of the AsyncResult subclasses the serializer can choose when a response declares only the
' abstract base.
Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
Public Class AsyncInitializeListResult
    Inherits AsyncResult
    
    Private readResponseListField As ReadResponseList
    
    Public Property readResponseList() As ReadResponseList
        Get
            Return Me.readResponseListField
        End Get
        Set
            Me.readResponseListField = value
        End Set
    End Property
End Class
End Namespace
