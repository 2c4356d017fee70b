' References an auxiliary record for an initialize request by type, internal id, external id or
' script id, all emitted as attributes of the reference element. The name inherited from BaseRef
' is the only child element.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class InitializeAuxRef
    Inherits BaseRef
    
    ''' <summary>
    ''' type is an InitializeAuxRefType enum attribute that can never be Nothing. typeSpecified
    ''' therefore controls whether the type attribute is written, and the serializer sets it to True
    ''' when the attribute is read.
    ''' </summary>
    Private typeField As InitializeAuxRefType
    
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The string identifiers need no Specified flags, because leaving one as Nothing keeps its
    ''' attribute out of the XML. Unlike InitializeRef, this reference also carries a scriptId.
    ''' </summary>
    Private internalIdField As String
    
    Private externalIdField As String
    
    Private scriptIdField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As InitializeAuxRefType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property typeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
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
