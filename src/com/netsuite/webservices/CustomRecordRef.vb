' Identifies a custom record by internal id, external id, type id or script id. All four are
' written as XML attributes on the reference element; only the name inherited from BaseRef stays a
' child element.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class CustomRecordRef
    Inherits BaseRef
    
    ''' <summary>
    ''' All four identifiers are strings, so no Specified flags are needed. A Nothing value omits
    ''' its attribute entirely, while an empty string writes the attribute with an empty value.
    ''' </summary>
    Private internalIdField As String
    
    Private externalIdField As String
    
    Private typeIdField As String
    
    Private scriptIdField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property internalId() As String
        Get
            Return Me.internalIdField
        End Get
        Set
            Me.internalIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property externalId() As String
        Get
            Return Me.externalIdField
        End Get
        Set
            Me.externalIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' typeId is a free string, unlike the RecordType enum used by RecordRef.type, so any text set
    ''' here is sent unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property typeId() As String
        Get
            Return Me.typeIdField
        End Get
        Set
            Me.typeIdField = value
        End Set
    End Property
    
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
