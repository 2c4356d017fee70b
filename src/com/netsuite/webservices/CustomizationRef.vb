' Extends RecordRef with a scriptId attribute, so a customization can be referenced by script id
' as well as by the inherited internalId, externalId and type attributes. It derives from
' RecordRef rather than directly from BaseRef.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class CustomizationRef
    Inherits RecordRef
    
    Private scriptIdField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property scriptId() As String
        Get
            Return Me.scriptIdField
        End Get
        Set
            Me.scriptIdField = value
        End Set
    End Property
End Class
End Namespace
