' Identifies a custom transaction by internal id, external id, type id or script id, each written
' as an attribute of the reference element. The inherited name is the only child element.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class CustomTransactionRef
    Inherits BaseRef
    
    ''' <summary>
    ''' Each identifier is a plain string with no Specified partner. Leaving one as Nothing keeps
    ''' its attribute out of the XML, so only the identifiers actually set reach the wire.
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
    ''' typeId and scriptId are strings rather than enums, so the serializer does no value checking
    ''' on them. Whatever text is assigned is written verbatim as the attribute value.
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
