' Defines the common root for record references, holding only a display name. Properties typed
' BaseRef, such as DeletedRecord.record, receive whichever subclass the xsi:type in the XML names.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
''' <summary>
''' This XmlInclude list must name every reference subclass that can appear where BaseRef is
''' declared. CustomizationRef is listed here and also on RecordRef, because it derives from
''' RecordRef.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomizationRef)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomTransactionRef)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordRef)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RecordRef)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InitializeAuxRef)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InitializeRef)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public MustInherit Class BaseRef
    
    ''' <summary>
    ''' A Nothing name leaves the name element out of the serialized reference.
    ''' </summary>
    Private nameField As String
    
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
End Class
End Namespace
