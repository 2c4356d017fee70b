' Reports the outcome of an operation as a success flag attribute plus any number of StatusDetail
' messages. The same Status type is used by ReadResponse, ReadResponseList, GetDeletedResult and
' GetIntegrationGovernanceInfoResult.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class Status
    
    Private statusDetailField() As StatusDetail
    
    Private isSuccessField As Boolean
    
    Private isSuccessFieldSpecified As Boolean
    
    ''' <summary>
    ''' statusDetail is flattened into repeated statusDetail elements with no wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("statusDetail")>  _
    Public Property statusDetail() As StatusDetail()
        Get
            Return Me.statusDetailField
        End Get
        Set
            Me.statusDetailField = value
        End Set
    End Property
    
    ''' <summary>
    ''' isSuccess reads False both when the attribute says false and when it is absent;
    ''' isSuccessSpecified tells the two cases apart.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property isSuccess() As Boolean
        Get
            Return Me.isSuccessField
        End Get
        Set
            Me.isSuccessField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property isSuccessSpecified() As Boolean
        Get
            Return Me.isSuccessFieldSpecified
        End Get
        Set
            Me.isSuccessFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
