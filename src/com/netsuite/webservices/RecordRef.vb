' Identifies a standard record by internalId, externalId and a RecordType enum, all written as XML
' attributes. CustomizationRef extends this class, so the class registers it with XmlInclude,
' letting a RecordRef-typed member carry one.
Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomizationRef)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class RecordRef
    Inherits BaseRef
    
    ''' <summary>
    ''' A Nothing string omits its attribute, so only the identifiers actually assigned reach the
    ''' XML.
    ''' </summary>
    Private internalIdField As String
    
    Private externalIdField As String
    
    ''' <summary>
    ''' type is an enum and always holds a value. The type attribute is written only while
    ''' typeSpecified is True, so set both when building a reference by type.
    ''' </summary>
    Private typeField As RecordType
    
    Private typeFieldSpecified As Boolean
    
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
    Public Property type() As RecordType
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
End Class
End Namespace
