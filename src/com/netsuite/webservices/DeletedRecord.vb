' Describes one deleted-record entry: when the record was deleted and a reference to it. The
' record property is typed as the abstract BaseRef, so any reference subclass registered on
' BaseRef can arrive there.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class DeletedRecord
    
    Private deletedDateField As Date
    
    ''' <summary>
    ''' Date is a value type, so deletedDateSpecified decides whether deletedDate is written at all,
    ''' and XmlSerializer sets the flag to True when the element is present on read. A date assigned
    ''' while the flag stays False is silently dropped.
    ''' </summary>
    Private deletedDateFieldSpecified As Boolean
    
    Private recordField As BaseRef
    
    Public Property deletedDate() As Date
        Get
            Return Me.deletedDateField
        End Get
        Set
            Me.deletedDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property deletedDateSpecified() As Boolean
        Get
            Return Me.deletedDateFieldSpecified
        End Get
        Set
            Me.deletedDateFieldSpecified = value
        End Set
    End Property
    
    Public Property record() As BaseRef
        Get
            Return Me.recordField
        End Get
        Set
            Me.recordField = value
        End Set
    End Property
End Class
End Namespace
