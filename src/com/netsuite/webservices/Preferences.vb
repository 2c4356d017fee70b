' Holds per-request switches that travel in the SOAP header rather than the body, because the
' class derives from SoapHeader. Like any SoapHeader, an instance reaches the wire only when it is
' assigned to a proxy member declared as a SOAP header. Each of the five options is a Boolean
' paired with a Specified flag, giving three states. When the flag is False nothing is sent and
' the choice is left to the receiver; when the flag is True the Boolean is sent, whether it is
' True or False. Setting only the Boolean therefore changes nothing in the request.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
''' <summary>
''' XmlRoot fixes the header element as preferences in the messages namespace. IsNullable False
''' stops a Nothing instance from being written as an xsi:nil element.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com"),  _
 System.Xml.Serialization.XmlRootAttribute("preferences", [Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com", IsNullable:=False)>  _
Public Class Preferences
    Inherits System.Web.Services.Protocols.SoapHeader

    ''' <summary>
    ''' Example: to send warningAsError as an explicit False, leave warningAsError False and set
    ''' warningAsErrorSpecified True. Leaving the flag False sends no element at all, even if
    ''' warningAsError is True.
    ''' </summary>
    Private warningAsErrorField As Boolean
    
    Private warningAsErrorFieldSpecified As Boolean
    
    Private disableMandatoryCustomFieldValidationField As Boolean
    
    Private disableMandatoryCustomFieldValidationFieldSpecified As Boolean
    
    Private disableSystemNotesForCustomFieldsField As Boolean
    
    Private disableSystemNotesForCustomFieldsFieldSpecified As Boolean
    
    Private ignoreReadOnlyFieldsField As Boolean
    
    Private ignoreReadOnlyFieldsFieldSpecified As Boolean
    
    Private runServerSuiteScriptAndTriggerWorkflowsField As Boolean
    
    Private runServerSuiteScriptAndTriggerWorkflowsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Properties serialize in declaration order, so reordering these members changes the order of
    ''' elements inside the header.
    ''' </summary>
    Public Property warningAsError() As Boolean
        Get
            Return Me.warningAsErrorField
        End Get
        Set
            Me.warningAsErrorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps each flag from being written as an element of its own. XmlSerializer pairs a
    ''' flag with its value purely through the Specified suffix, so renaming either side breaks the
    ''' pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property warningAsErrorSpecified() As Boolean
        Get
            Return Me.warningAsErrorFieldSpecified
        End Get
        Set
            Me.warningAsErrorFieldSpecified = value
        End Set
    End Property
    
    Public Property disableMandatoryCustomFieldValidation() As Boolean
        Get
            Return Me.disableMandatoryCustomFieldValidationField
        End Get
        Set
            Me.disableMandatoryCustomFieldValidationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property disableMandatoryCustomFieldValidationSpecified() As Boolean
        Get
            Return Me.disableMandatoryCustomFieldValidationFieldSpecified
        End Get
        Set
            Me.disableMandatoryCustomFieldValidationFieldSpecified = value
        End Set
    End Property
    
    Public Property disableSystemNotesForCustomFields() As Boolean
        Get
            Return Me.disableSystemNotesForCustomFieldsField
        End Get
        Set
            Me.disableSystemNotesForCustomFieldsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property disableSystemNotesForCustomFieldsSpecified() As Boolean
        Get
            Return Me.disableSystemNotesForCustomFieldsFieldSpecified
        End Get
        Set
            Me.disableSystemNotesForCustomFieldsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' ignoreReadOnlyFields follows the same three-state rule: it is sent only when
    ''' ignoreReadOnlyFieldsSpecified is True.
    ''' </summary>
    Public Property ignoreReadOnlyFields() As Boolean
        Get
            Return Me.ignoreReadOnlyFieldsField
        End Get
        Set
            Me.ignoreReadOnlyFieldsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ignoreReadOnlyFieldsSpecified() As Boolean
        Get
            Return Me.ignoreReadOnlyFieldsFieldSpecified
        End Get
        Set
            Me.ignoreReadOnlyFieldsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' runServerSuiteScriptAndTriggerWorkflows is likewise sent only when its Specified flag is
    ''' True, and its False value is transmitted only through that flag.
    ''' </summary>
    Public Property runServerSuiteScriptAndTriggerWorkflows() As Boolean
        Get
            Return Me.runServerSuiteScriptAndTriggerWorkflowsField
        End Get
        Set
            Me.runServerSuiteScriptAndTriggerWorkflowsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property runServerSuiteScriptAndTriggerWorkflowsSpecified() As Boolean
        Get
            Return Me.runServerSuiteScriptAndTriggerWorkflowsFieldSpecified
        End Get
        Set
            Me.runServerSuiteScriptAndTriggerWorkflowsFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
