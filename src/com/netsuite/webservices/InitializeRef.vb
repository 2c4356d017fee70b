' References the source record for an initialize request through an InitializeRefType, an internal
' id and an external id, all written as attributes. Unlike InitializeAuxRef, it carries no
' scriptId.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class InitializeRef
    Inherits BaseRef
    
    ''' <summary>
    ''' Setting type without also setting typeSpecified to True sends no type attribute. The enum
    ''' always holds some value, so the serializer relies on the flag to tell an assigned type from
    ''' an unassigned one.
    ''' </summary>
    Private typeField As InitializeRefType
    
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' internalId and externalId are strings, and a Nothing value omits the matching attribute.
    ''' </summary>
    Private internalIdField As String
    
    Private externalIdField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As InitializeRefType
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
End Class
End Namespace
