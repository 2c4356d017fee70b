' Holds the criteria for a deleted-records request: a date condition, a set of types and a script
' id match. Each is an optional search-field object, and any left as Nothing is omitted from the
' XML.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class GetDeletedFilter
    
    Private deletedDateField As SearchDateField
    
    ''' <summary>
    ''' The type criterion uses SearchEnumMultiSelectField, so several types can be supplied at
    ''' once, each written as its own searchValue element.
    ''' </summary>
    Private typeField As SearchEnumMultiSelectField
    
    Private scriptIdField As SearchStringField
    
    Public Property deletedDate() As SearchDateField
        Get
            Return Me.deletedDateField
        End Get
        Set
            Me.deletedDateField = value
        End Set
    End Property
    
    Public Property type() As SearchEnumMultiSelectField
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    Public Property scriptId() As SearchStringField
        Get
            Return Me.scriptIdField
        End Get
        Set
            Me.scriptIdField = value
        End Set
    End Property
End Class
End Namespace
