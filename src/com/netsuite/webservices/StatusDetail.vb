' Carries one message attached to a Status: a code, free text, an afterSubmitFailed flag and a
' type attribute. The code and afterSubmitFailed members are guarded by Specified flags.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class StatusDetail
    
    ''' <summary>
    ''' code starts at the StatusDetailCodeType zero value, so treat it as meaningful only when
    ''' codeSpecified is True.
    ''' </summary>
    Private codeField As StatusDetailCodeType
    
    Private codeFieldSpecified As Boolean
    
    Private messageField As String
    
    Private afterSubmitFailedField As Boolean
    
    Private afterSubmitFailedFieldSpecified As Boolean
    
    ''' <summary>
    ''' This initializer and the DefaultValue attribute must match. XmlSerializer omits the type
    ''' attribute when its value equals ERROR, and a reader that finds no attribute keeps this
    ''' initial ERROR, so an omitted type round-trips as ERROR.
    ''' </summary>
    Private typeField As StatusDetailType = StatusDetailType.[ERROR]
    
    Public Property code() As StatusDetailCodeType
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codeSpecified() As Boolean
        Get
            Return Me.codeFieldSpecified
        End Get
        Set
            Me.codeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' message is a string and needs no flag; Nothing omits the element.
    ''' </summary>
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' afterSubmitFailed reads False when its element is absent, so check
    ''' afterSubmitFailedSpecified before treating False as reported.
    ''' </summary>
    Public Property afterSubmitFailed() As Boolean
        Get
            Return Me.afterSubmitFailedField
        End Get
        Set
            Me.afterSubmitFailedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property afterSubmitFailedSpecified() As Boolean
        Get
            Return Me.afterSubmitFailedFieldSpecified
        End Get
        Set
            Me.afterSubmitFailedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: an instance whose type is ERROR writes no type attribute, while any other member
    ''' writes one. type has no Specified flag because DefaultValue does that job.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(),  _
     System.ComponentModel.DefaultValueAttribute(StatusDetailType.[ERROR])>  _
    Public Property type() As StatusDetailType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class
End Namespace
