' Reports integration concurrency governance: the call status, a numeric concurrency limit and the
' kind of limit. Each value-typed member is guarded by a Specified flag that records whether its
' element was present.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class GetIntegrationGovernanceInfoResult
    
    Private statusField As Status
    
    ''' <summary>
    ''' The limit is a Long, read from a 64-bit integer element. When the element is absent this
    ''' stays 0 and integrationConcurrencyLimitSpecified is False, which must not be read as a limit
    ''' of zero.
    ''' </summary>
    Private integrationConcurrencyLimitField As Long
    
    Private integrationConcurrencyLimitFieldSpecified As Boolean
    
    ''' <summary>
    ''' An enum has no Nothing state. Without limitTypeSpecified, the enum's zero value would be
    ''' indistinguishable from an absent limit type.
    ''' </summary>
    Private limitTypeField As GetIntegrationGovernanceInfoLimitType
    
    Private limitTypeFieldSpecified As Boolean
    
    Public Property status() As Status
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property integrationConcurrencyLimit() As Long
        Get
            Return Me.integrationConcurrencyLimitField
        End Get
        Set
            Me.integrationConcurrencyLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property integrationConcurrencyLimitSpecified() As Boolean
        Get
            Return Me.integrationConcurrencyLimitFieldSpecified
        End Get
        Set
            Me.integrationConcurrencyLimitFieldSpecified = value
        End Set
    End Property
    
    Public Property limitType() As GetIntegrationGovernanceInfoLimitType
        Get
            Return Me.limitTypeField
        End Get
        Set
            Me.limitTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property limitTypeSpecified() As Boolean
        Get
            Return Me.limitTypeFieldSpecified
        End Get
        Set
            Me.limitTypeFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
