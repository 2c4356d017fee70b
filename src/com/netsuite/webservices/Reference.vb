' Defines the objects that XmlSerializer reads and writes for custom field values, list or record
' references, and a set of support list records: topics, solutions, and case priority, issue,
' origin and type. Each class only holds data. Its fields are private, and every property returns
' or stores its field unchanged. The serializer maps each property to a child element or, where
' marked, to an attribute. On the records, Booleans, dates and status are written only when their
' paired Specified flag is True. Topic and Solution nest wrapper lists of small link objects, and
' each wrapper starts with replaceAll set to true.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace com.netsuite.webservices
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Partial Public Class MultiSelectCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Holds the caller's array itself, not a copy, so changing one of its entries after
        ''' assignment changes what the next serialization writes.
        ''' </summary>
        Private valueField() As ListOrRecordRef
        
        ''' <summary>
        ''' XmlElement on an array property flattens it: each entry becomes its own value element
        ''' directly inside the field ref, with no wrapping element. For example, an array of two
        ''' references writes two sibling value elements and a null array writes none. On reading,
        ''' the repeated value elements are gathered back into one array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("value")>  _
        Public Property value() As ListOrRecordRef()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Partial Public Class ListOrRecordRef
        
        ''' <summary>
        ''' Only name is written as a child element; internalId, externalId and typeId are
        ''' attributes on the same element. The class checks none of them, so a reference can carry
        ''' any mix of the four, and each setter stores the string as given.
        ''' </summary>
        Private nameField As String
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Private typeIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A string marked as an attribute is left out entirely while it is Nothing, so an unset id
        ''' produces no attribute.
        ''' </summary>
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
        
        ''' <summary>
        ''' Handled like internalId and externalId: an XML attribute that is omitted while the
        ''' property is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property typeId() As String
            Get
                Return Me.typeIdField
            End Get
            Set
                Me.typeIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Partial Public Class SelectCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Holds one reference, where MultiSelectCustomFieldRef holds an array. When it is Nothing
        ''' the value element is omitted, and only the members inherited from CustomFieldRef are
        ''' written.
        ''' </summary>
        Private valueField As ListOrRecordRef
        
        Public Property value() As ListOrRecordRef
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Partial Public Class DateCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Date is a value type and has no Specified companion here, so the value element is always
        ''' written. An instance whose value was never set sends Date.MinValue. The text ends in Z
        ''' for a Utc Kind, carries a local offset for Local, and has no suffix for Unspecified.
        ''' </summary>
        Private valueField As Date
        
        Public Property value() As Date
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Partial Public Class StringCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Unlike its value-typed siblings, this value can be Nothing, in which case the value
        ''' element is omitted.
        ''' </summary>
        Private valueField As String
        
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Partial Public Class BooleanCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Always written because there is no Specified flag: a fresh instance sends false even if
        ''' the value was never assigned.
        ''' </summary>
        Private valueField As Boolean
        
        Public Property value() As Boolean
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Partial Public Class DoubleCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Always written, and 0 when never set. XmlSerializer spells NaN and the two infinities as
        ''' NaN, INF and -INF.
        ''' </summary>
        Private valueField As Double
        
        Public Property value() As Double
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Partial Public Class LongCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Always written as a 64-bit integer, 0 when never set, so the whole Long range passes
        ''' through without narrowing.
        ''' </summary>
        Private valueField As Long
        
        Public Property value() As Long
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class Topic
        Inherits Record
        
        Private titleField As String
        
        Private parentTopicField As RecordRef
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        ''' <summary>
        ''' Paired with isInactive purely by name. While this flag is False, XmlSerializer leaves
        ''' isInactive out of the XML whatever its value, and on reading it sets the flag True when
        ''' the element was present. For example, setting isInactive = True alone sends nothing; set
        ''' isInactiveSpecified = True as well to send true.
        ''' </summary>
        Private isInactiveFieldSpecified As Boolean
        
        Private longDescriptionField As String
        
        Private solutionListField As TopicSolutionList
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        ''' <summary>
        ''' In practice child elements follow the order in which the properties are declared, after
        ''' any members inherited from Record. Moving a property here therefore moves its element in
        ''' the output.
        ''' </summary>
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing leaves parentTopic out of the XML. The setter keeps the reference it is given,
        ''' so the object stays shared with the caller.
        ''' </summary>
        Public Property parentTopic() As RecordRef
            Get
                Return Me.parentTopicField
            End Get
            Set
                Me.parentTopicField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only decides whether isInactive is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        Public Property longDescription() As String
            Get
                Return Me.longDescriptionField
            End Get
            Set
                Me.longDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapper around the solution links. Nothing omits the whole solutionList element, while a
        ''' wrapper whose array is null still writes a solutionList element with no solution
        ''' children.
        ''' </summary>
        Public Property solutionList() As TopicSolutionList
            Get
                Return Me.solutionListField
            End Get
            Set
                Me.solutionListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the Topic element rather than a child, and omitted while
        ''' Nothing; externalId below behaves the same way.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class TopicSolutionList
        
        ''' <summary>
        ''' The XmlElement on the property flattens these entries into repeated solution elements
        ''' directly inside the list element.
        ''' </summary>
        Private solutionField() As TopicSolution
        
        Private replaceAllField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute("solution")>  _
        Public Property solution() As TopicSolution()
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue(true) makes XmlSerializer skip this attribute whenever replaceAll is true,
        ''' so only replaceAll="false" ever appears in the output. On reading, a missing attribute
        ''' leaves the constructor's value in place.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
        
        Public Sub New()
            MyBase.New()
            ' Starting at true keeps the field in step with the DefaultValue above. Without this
            ' line a new list would hold False, and the serializer would write replaceAll="false"
            ' on every list the caller never touched. A list read without the attribute would also
            ' come back False.
            Me.replaceAllField = true
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class TopicSolution
        
        ''' <summary>
        ''' Each entry pairs a solution reference with a message, and either one is omitted while
        ''' Nothing. Solutions has the same shape, but the two types are distinct, so neither fits
        ''' in the other's array.
        ''' </summary>
        Private solutionField As RecordRef
        
        Private messageField As String
        
        Public Property solution() As RecordRef
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
            End Set
        End Property
        
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class Solution
        Inherits Record
        
        ''' <summary>
        ''' Nothing leaves customForm out of the XML; like every RecordRef member of this class, the
        ''' setter shares the caller's object.
        ''' </summary>
        Private customFormField As RecordRef
        
        Private solutionCodeField As String
        
        Private titleField As String
        
        Private messageField As String
        
        Private statusField As SolutionStatus
        
        ''' <summary>
        ''' Companion flag for status. XmlSerializer writes status only while this is True, which
        ''' lets an unset status differ from the type's default value.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        Private displayOnlineField As Boolean
        
        Private displayOnlineFieldSpecified As Boolean
        
        Private assignedField As RecordRef
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private longDescriptionField As String
        
        Private topicsListField As SolutionTopicsList
        
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private solutionsListField As SolutionsList
        
        ''' <summary>
        ''' A plain array of the base type, so one list can mix StringCustomFieldRef,
        ''' BooleanCustomFieldRef and the other subclasses.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        Public Property solutionCode() As String
            Get
                Return Me.solutionCodeField
            End Get
            Set
                Me.solutionCodeField = value
            End Set
        End Property
        
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: assigning status while statusSpecified stays False sends no status element; set
        ''' statusSpecified to True as well.
        ''' </summary>
        Public Property status() As SolutionStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps statusSpecified out of the XML. displayOnline, isInactive, createdDate
        ''' and lastModifiedDate below follow the same pairing, each with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property statusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
            End Set
        End Property
        
        Public Property displayOnline() As Boolean
            Get
                Return Me.displayOnlineField
            End Get
            Set
                Me.displayOnlineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property displayOnlineSpecified() As Boolean
            Get
                Return Me.displayOnlineFieldSpecified
            End Get
            Set
                Me.displayOnlineFieldSpecified = value
            End Set
        End Property
        
        Public Property assigned() As RecordRef
            Get
                Return Me.assignedField
            End Get
            Set
                Me.assignedField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        Public Property longDescription() As String
            Get
                Return Me.longDescriptionField
            End Get
            Set
                Me.longDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' topicsList and solutionsList each use their own wrapper type carrying replaceAll;
        ''' Nothing omits the wrapper entirely.
        ''' </summary>
        Public Property topicsList() As SolutionTopicsList
            Get
                Return Me.topicsListField
            End Get
            Set
                Me.topicsListField = value
            End Set
        End Property
        
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After reading, this is True only if the response contained a createdDate element; when
        ''' it is False, createdDate holds Date.MinValue, so check the flag before using the date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A lastModifiedDate assigned without setting this flag is dropped from the request
        ''' without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        Public Property solutionsList() As SolutionsList
            Get
                Return Me.solutionsListField
            End Get
            Set
                Me.solutionsListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no XmlArray attribute, the wrapper element takes the property name,
        ''' customFieldList, and each entry becomes a customField element. The item namespace is set
        ''' explicitly because the CustomFieldRef types live in the core namespace, while Solution
        ''' lives in the support namespace. IsNullable:=false makes null entries produce no element
        ''' instead of a nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the Solution element and omitted while Nothing; externalId
        ''' below works the same way.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SolutionTopicsList
        
        ''' <summary>
        ''' Written as repeated topics elements, one for each SolutionTopics entry, directly inside
        ''' the topicsList element.
        ''' </summary>
        Private topicsField() As SolutionTopics
        
        Private replaceAllField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute("topics")>  _
        Public Property topics() As SolutionTopics()
            Get
                Return Me.topicsField
            End Get
            Set
                Me.topicsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as the other wrappers: only a false value is written, because true matches the
        ''' declared default.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
        
        Public Sub New()
            MyBase.New()
            ' Keeps a new topics list at the declared default, so that it sends no replaceAll
            ' attribute until the caller sets it to False.
            Me.replaceAllField = true
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SolutionTopics
        
        ''' <summary>
        ''' Wraps a single topic reference; when it is Nothing the topics element is written empty.
        ''' </summary>
        Private topicField As RecordRef
        
        Public Property topic() As RecordRef
            Get
                Return Me.topicField
            End Get
            Set
                Me.topicField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SolutionsList
        
        ''' <summary>
        ''' Flattened into repeated solutions elements inside the solutionsList element, one for
        ''' each entry.
        ''' </summary>
        Private solutionsField() As Solutions
        
        Private replaceAllField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute("solutions")>  _
        Public Property solutions() As Solutions()
            Get
                Return Me.solutionsField
            End Get
            Set
                Me.solutionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only replaceAll="false" is written; true matches the declared default and is skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
        
        Public Sub New()
            MyBase.New()
            ' Same reason as the other list constructors: the field must begin equal to the
            ' DefaultValue, or an untouched list would write replaceAll="false".
            Me.replaceAllField = true
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class Solutions
        
        ''' <summary>
        ''' Same pairing of reference and message as TopicSolution, and each part is omitted while
        ''' Nothing.
        ''' </summary>
        Private solutionField As RecordRef
        
        Private messageField As String
        
        Public Property solution() As RecordRef
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
            End Set
        End Property
        
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SupportCasePriority
        Inherits Record
        
        ''' <summary>
        ''' SupportCaseIssue, SupportCaseOrigin and SupportCaseType declare the same members in the
        ''' same order. The four share no type other than Record, so a change here does not carry
        ''' over to the others.
        ''' </summary>
        Private nameField As String
        
        Private insertBeforeField As RecordRef
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits insertBefore; otherwise the setter keeps the caller's RecordRef as given.
        ''' </summary>
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' While this stays False, isInactive is not written; after reading, it is True only if the
        ''' element arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the SupportCasePriority element, omitted while Nothing, as is externalId
        ''' below.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SupportCaseIssue
        Inherits Record
        
        ''' <summary>
        ''' Mirrors SupportCasePriority member for member, so XML for the two differs only in the
        ''' type it is read into.
        ''' </summary>
        Private nameField As String
        
        Private insertBeforeField As RecordRef
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether isInactive is written; a value assigned without setting this to True is
        ''' dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SupportCaseOrigin
        Inherits Record
        
        ''' <summary>
        ''' Same member set and order as SupportCasePriority, with the same Specified handling for
        ''' isInactive.
        ''' </summary>
        Private nameField As String
        
        Private insertBeforeField As RecordRef
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True along with isInactive, or the value never reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SupportCaseType
        Inherits Record
        
        ''' <summary>
        ''' Same shape as the other three case list records: name, insertBefore, description and
        ''' isInactive as elements, and the two ids as attributes.
        ''' </summary>
        Private nameField As String
        
        Private insertBeforeField As RecordRef
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified pairing as the other records: False keeps isInactive out of the XML, and
        ''' reading sets it True when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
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
        
        ''' <summary>
        ''' Written as an attribute and omitted while Nothing; the setter stores the string
        ''' unchecked.
        ''' </summary>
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
