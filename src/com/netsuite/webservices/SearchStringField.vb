' Expresses a single-string condition: one searchValue element and an optional operator attribute.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class SearchStringField
    
    ''' <summary>
    ''' searchValue is a reference type, so Nothing omits it without any Specified flag, while an
    ''' empty string is written as an empty element.
    ''' </summary>
    Private searchValueField As String
    
    Private operatorField As SearchStringFieldOperator
    
    Private operatorFieldSpecified As Boolean
    
    Public Property searchValue() As String
        Get
            Return Me.searchValueField
        End Get
        Set
            Me.searchValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only the operator needs a Specified flag, because the enum cannot be Nothing. Leaving
    ''' operatorSpecified False sends the value with no operator attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property [operator]() As SearchStringFieldOperator
        Get
            Return Me.operatorField
        End Get
        Set
            Me.operatorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property operatorSpecified() As Boolean
        Get
            Return Me.operatorFieldSpecified
        End Get
        Set
            Me.operatorFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
