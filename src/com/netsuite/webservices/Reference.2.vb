' Declares data classes for demand plans, item supply plan orders, merchandise hierarchy nodes and
' stored payment tokens, built to be read and written by XmlSerializer. Each class is private
' fields behind plain get/set properties with no logic. Serialization attributes choose the
' element, attribute and namespace names. Each value-type member (Date, Long, Double, Boolean,
' enum) cannot be Nothing, so it has a Boolean companion ending in Specified that decides whether
' it is written. ItemDemandPlan contains a DemandPlanMatrix, whose DemandPlan entries contain
' PeriodDemandPlan rows, and MerchandiseHierarchyNode contains a version list.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Wraps a batch of supply plan orders together with a replaceAll flag. XmlType puts the type
    ''' in the demand-planning transactions namespace. Serializable also allows runtime
    ''' serialization, and DebuggerStepThrough makes the debugger step over these one-line
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:demandplanning_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemSupplyPlanOrderList
        
        ''' <summary>
        ''' Holds the order entries in sequence. When it is Nothing, no itemSupplyPlanOrder elements
        ''' are written at all.
        ''' </summary>
        Private itemSupplyPlanOrderField() As ItemSupplyPlanOrder
        
        ''' <summary>
        ''' Starts as True so that a new instance and the DefaultValue(true) on the property agree.
        ''' If they disagreed, a freshly built list would emit an attribute the caller never set.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Because XmlElement is on an array, each entry is written as a sibling
        ''' itemSupplyPlanOrder element directly inside the list element, with no wrapper. Three
        ''' orders give three repeated elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("itemSupplyPlanOrder")>  _
        Public Property itemSupplyPlanOrder() As ItemSupplyPlanOrder()
            Get
                Return Me.itemSupplyPlanOrderField
            End Get
            Set
                Me.itemSupplyPlanOrderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue(true) makes XmlSerializer skip the attribute whenever the value is True.
        ''' Only replaceAll="false" ever reaches the XML. On reading, a missing attribute leaves the
        ''' field at its True initializer.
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
    End Class
    
    ''' <summary>
    ''' One supply plan order line. Every value-type member is paired with a Specified flag.
    ''' sourceLocation is a reference and is simply left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:demandplanning_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemSupplyPlanOrder
        
        ''' <summary>
        ''' A Long defaults to 0, and 0 could be a real value, so only the flag below tells an unset
        ''' id from a zero id.
        ''' </summary>
        Private orderLineIdField As Long
        
        ''' <summary>
        ''' Each new instance starts False, so an order line id that is assigned without setting
        ''' this flag is silently not serialized.
        ''' </summary>
        Private orderLineIdFieldSpecified As Boolean
        
        Private orderDateField As Date
        
        Private orderDateFieldSpecified As Boolean
        
        Private receiptDateField As Date
        
        Private receiptDateFieldSpecified As Boolean
        
        Private sourceLocationField As RecordRef
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private orderCreatedField As Boolean
        
        Private orderCreatedFieldSpecified As Boolean
        
        Private orderTypeField As ItemSupplyPlanOrderType
        
        Private orderTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes orderLineId only while orderLineIdSpecified is True. When reading,
        ''' it sets that flag to True whenever the element is present. Setting 42 here alone still
        ''' produces no element.
        ''' </summary>
        Public Property orderLineId() As Long
            Get
                Return Me.orderLineIdField
            End Get
            Set
                Me.orderLineIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore stops the flag from becoming an element of its own. The serializer finds it by
        ''' the member name plus the Specified suffix, so renaming either side breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderLineIdSpecified() As Boolean
            Get
                Return Me.orderLineIdFieldSpecified
            End Get
            Set
                Me.orderLineIdFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is System.DateTime, and with no DataType override it is written in xs:dateTime
        ''' form. When orderDateSpecified is False, no orderDate element is written.
        ''' </summary>
        Public Property orderDate() As Date
            Get
                Return Me.orderDateField
            End Get
            Set
                Me.orderDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderDateSpecified() As Boolean
            Get
                Return Me.orderDateFieldSpecified
            End Get
            Set
                Me.orderDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same flag rule as orderDate but is independent of it. Nothing here checks
        ''' that the receipt date falls on or after the order date.
        ''' </summary>
        Public Property receiptDate() As Date
            Get
                Return Me.receiptDateField
            End Get
            Set
                Me.receiptDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property receiptDateSpecified() As Boolean
            Get
                Return Me.receiptDateFieldSpecified
            End Get
            Set
                Me.receiptDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A reference type has no Specified companion. Leaving it Nothing is what omits the
        ''' sourceLocation element.
        ''' </summary>
        Public Property sourceLocation() As RecordRef
            Get
                Return Me.sourceLocationField
            End Get
            Set
                Me.sourceLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The flag lets an explicit zero be sent. With quantity 0.0 and quantitySpecified True,
        ''' the output is a quantity element holding 0. With the flag False, the element is absent.
        ''' </summary>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Together with its flag this gives three states: true, false, or not sent. Setting False
        ''' without the flag is indistinguishable from never touching the property.
        ''' </summary>
        Public Property orderCreated() As Boolean
            Get
                Return Me.orderCreatedField
            End Get
            Set
                Me.orderCreatedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderCreatedSpecified() As Boolean
            Get
                Return Me.orderCreatedFieldSpecified
            End Get
            Set
                Me.orderCreatedFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' An enum field starts at the underlying value 0 until assigned. The flag below is what
        ''' keeps that starting value from going out as if the caller had chosen it.
        ''' </summary>
        Public Property orderType() As ItemSupplyPlanOrderType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this to True on read only when an orderType element was present.
        ''' Check it before trusting orderType on a parsed object.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderTypeSpecified() As Boolean
            Get
                Return Me.orderTypeFieldSpecified
            End Get
            Set
                Me.orderTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A demand plan record deriving from Record. It combines references to form, subsidiary,
    ''' location, item and units with a date window, a calendar type, the nested plan matrix, custom
    ''' fields and identifying attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:demandplanning_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemDemandPlan
        Inherits Record
        
        ''' <summary>
        ''' This and the four RecordRef fields after it have no Specified flags. Each is written
        ''' only when non-Nothing, so leaving one unset omits that element.
        ''' </summary>
        Private customFormField As RecordRef
        
        Private subsidiaryField As RecordRef
        
        Private locationField As RecordRef
        
        Private itemField As RecordRef
        
        Private unitsField As RecordRef
        
        ''' <summary>
        ''' The memo string is written only when it is not Nothing.
        ''' </summary>
        Private memoField As String
        
        ''' <summary>
        ''' year is a Long paired with yearSpecified. Assigning a year without raising the flag
        ''' drops it from the request.
        ''' </summary>
        Private yearField As Long
        
        Private yearFieldSpecified As Boolean
        
        ''' <summary>
        ''' The month enum and its flag follow the same optional pattern as year. Nothing ties month
        ''' to year or to the start and end dates.
        ''' </summary>
        Private monthField As DemandPlanMonth
        
        Private monthFieldSpecified As Boolean
        
        ''' <summary>
        ''' startDate and endDate each have their own flag, so either may be sent alone. Their
        ''' relative order is not validated anywhere in this class.
        ''' </summary>
        Private startDateField As Date
        
        Private startDateFieldSpecified As Boolean
        
        Private endDateField As Date
        
        Private endDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with demandPlanCalendarTypeSpecified. Unless that flag is True, the enum's
        ''' starting value never appears in output.
        ''' </summary>
        Private demandPlanCalendarTypeField As DemandPlanCalendarType
        
        Private demandPlanCalendarTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A single nested object. Nothing omits the whole demandPlanMatrix element, together with
        ''' every DemandPlan under it.
        ''' </summary>
        Private demandPlanMatrixField As DemandPlanMatrix
        
        ''' <summary>
        ''' Array of custom field values. Its element names come from the XmlArrayItem attribute on
        ''' the property.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' internalId and externalId are strings written as XML attributes on the record element,
        ''' not as child elements, and are left out when Nothing.
        ''' </summary>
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
        
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The year value is a Long, so reading it back from an object where yearSpecified is False
        ''' gives 0, not a missing value.
        ''' </summary>
        Public Property year() As Long
            Get
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property yearSpecified() As Boolean
            Get
                Return Me.yearFieldSpecified
            End Get
            Set
                Me.yearFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The month property is serialized only while monthSpecified is True.
        ''' </summary>
        Public Property month() As DemandPlanMonth
            Get
                Return Me.monthField
            End Get
            Set
                Me.monthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property monthSpecified() As Boolean
            Get
                Return Me.monthFieldSpecified
            End Get
            Set
                Me.monthFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' startDate here is optional, unlike DemandPlan.startDate, which has no flag and is always
        ''' written.
        ''' </summary>
        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property startDateSpecified() As Boolean
            Get
                Return Me.startDateFieldSpecified
            End Get
            Set
                Me.startDateFieldSpecified = value
            End Set
        End Property
        
        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endDateSpecified() As Boolean
            Get
                Return Me.endDateFieldSpecified
            End Get
            Set
                Me.endDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The calendar type is only sent when demandPlanCalendarTypeSpecified is True.
        ''' </summary>
        Public Property demandPlanCalendarType() As DemandPlanCalendarType
            Get
                Return Me.demandPlanCalendarTypeField
            End Get
            Set
                Me.demandPlanCalendarTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property demandPlanCalendarTypeSpecified() As Boolean
            Get
                Return Me.demandPlanCalendarTypeFieldSpecified
            End Get
            Set
                Me.demandPlanCalendarTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the given instance as is. Later changes made through the caller's
        ''' reference show up in this record's output.
        ''' </summary>
        Public Property demandPlanMatrix() As DemandPlanMatrix
            Get
                Return Me.demandPlanMatrixField
            End Get
            Set
                Me.demandPlanMatrixField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem produces a customFieldList wrapper element whose children are named
        ''' customField in the core platform namespace, not in this class's namespace. IsNullable
        ''' false means items are never written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the enclosing element. A Nothing value omits the attribute
        ''' entirely.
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
    
    ''' <summary>
    ''' Container for the demand plan rows of one ItemDemandPlan, plus its own replaceAll flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:demandplanning_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class DemandPlanMatrix
        
        Private demandPlanField() As DemandPlan
        
        ''' <summary>
        ''' Defaults to False, the opposite of ItemSupplyPlanOrderList.replaceAll. Here the
        ''' attribute is emitted only when a caller sets it to True.
        ''' </summary>
        Private replaceAllField As Boolean = false
        
        ''' <summary>
        ''' Each DemandPlan is written as a repeated demandPlan element directly under the matrix
        ''' element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("demandPlan")>  _
        Public Property demandPlan() As DemandPlan()
            Get
                Return Me.demandPlanField
            End Get
            Set
                Me.demandPlanField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue(false) suppresses the attribute while False. On read, an absent attribute
        ''' leaves the False initializer in place.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One plan row: a start date, an optional end date, an optional calculated quantity and a list
    ''' of per-period quantities.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:demandplanning_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class DemandPlan
        
        ''' <summary>
        ''' startDate has no Specified flag, so it is always serialized. An unassigned one goes out
        ''' as DateTime.MinValue instead of being omitted.
        ''' </summary>
        Private startDateField As Date
        
        Private endDateField As Date
        
        ''' <summary>
        ''' Only endDate is optional in this class. The serializer writes it when this flag is True.
        ''' </summary>
        Private endDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' calculatedQuantity is a Double that is sent only when calculatedQuantitySpecified is
        ''' True, so an explicit 0.0 can still be expressed.
        ''' </summary>
        Private calculatedQuantityField As Double
        
        Private calculatedQuantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backing array for the per-period rows. Nothing suppresses the periodDemandPlanList
        ''' wrapper element.
        ''' </summary>
        Private periodDemandPlanListField() As PeriodDemandPlan
        
        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns endDateField whether or not endDateSpecified is set. A parsed row without an end
        ''' date reads back as the default DateTime.
        ''' </summary>
        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endDateSpecified() As Boolean
            Get
                Return Me.endDateFieldSpecified
            End Get
            Set
                Me.endDateFieldSpecified = value
            End Set
        End Property
        
        Public Property calculatedQuantity() As Double
            Get
                Return Me.calculatedQuantityField
            End Get
            Set
                Me.calculatedQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property calculatedQuantitySpecified() As Boolean
            Get
                Return Me.calculatedQuantityFieldSpecified
            End Get
            Set
                Me.calculatedQuantityFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wrapper element is periodDemandPlanList, and each item is a periodDemandPlan element
        ''' in this class's own namespace, since no Namespace is given.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("periodDemandPlan", IsNullable:=false)>  _
        Public Property periodDemandPlanList() As PeriodDemandPlan()
            Get
                Return Me.periodDemandPlanListField
            End Get
            Set
                Me.periodDemandPlanListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One period's planned quantity, optionally tagged with a day of the week.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:demandplanning_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class PeriodDemandPlan
        
        ''' <summary>
        ''' quantity has no flag and is always written. An unset row serializes as quantity 0, not
        ''' as a missing value.
        ''' </summary>
        Private quantityField As Double
        
        ''' <summary>
        ''' Only set for rows that use a day of the week. The flag below controls whether it is
        ''' sent.
        ''' </summary>
        Private dayOfTheWeekField As DayOfTheWeek
        
        Private dayOfTheWeekFieldSpecified As Boolean
        
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only while dayOfTheWeekSpecified is True. A row without a day leaves the flag
        ''' False and the enum at its starting value.
        ''' </summary>
        Public Property dayOfTheWeek() As DayOfTheWeek
            Get
                Return Me.dayOfTheWeekField
            End Get
            Set
                Me.dayOfTheWeekField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dayOfTheWeekSpecified() As Boolean
            Get
                Return Me.dayOfTheWeekFieldSpecified
            End Get
            Set
                Me.dayOfTheWeekFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A merchandise hierarchy node record deriving from Record, in the accounting lists namespace.
    ''' It carries a name, a description, identifiers and a list of hierarchy versions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class MerchandiseHierarchyNode
        Inherits Record
        
        ''' <summary>
        ''' name and description are plain strings. Each is omitted when Nothing.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' A wrapper object rather than a bare array, so it can carry its own replaceAll attribute
        ''' alongside the version entries.
        ''' </summary>
        Private hierarchyVersionsListField As MerchandiseHierarchyNodeHierarchyVersionsList
        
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
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing omits the whole hierarchyVersionsList element, including its
        ''' replaceAll attribute.
        ''' </summary>
        Public Property hierarchyVersionsList() As MerchandiseHierarchyNodeHierarchyVersionsList
            Get
                Return Me.hierarchyVersionsListField
            End Get
            Set
                Me.hierarchyVersionsListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attributes on the node element. They are absent from output when Nothing.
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
    
    ''' <summary>
    ''' Holds the hierarchy version entries of one node. It follows the same list-plus-replaceAll
    ''' shape as DemandPlanMatrix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class MerchandiseHierarchyNodeHierarchyVersionsList
        
        ''' <summary>
        ''' Entries are serialized in array order as repeated elements.
        ''' </summary>
        Private merchandiseHierarchyNodeHierarchyVersionsField() As MerchandiseHierarchyNodeHierarchyVersions
        
        ''' <summary>
        ''' Starts False and matches DefaultValue(false), so replaceAll="true" is emitted only when
        ''' set explicitly.
        ''' </summary>
        Private replaceAllField As Boolean = false
        
        ''' <summary>
        ''' The XmlElement name makes each entry appear as a
        ''' merchandiseHierarchyNodeHierarchyVersions element directly inside the list, with no
        ''' extra wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("merchandiseHierarchyNodeHierarchyVersions")>  _
        Public Property merchandiseHierarchyNodeHierarchyVersions() As MerchandiseHierarchyNodeHierarchyVersions()
            Get
                Return Me.merchandiseHierarchyNodeHierarchyVersionsField
            End Get
            Set
                Me.merchandiseHierarchyNodeHierarchyVersionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from output while False. A missing attribute on read leaves the field False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Places a node within one hierarchy version: whether it is included, its validity dates, and
    ''' its level and parent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class MerchandiseHierarchyNodeHierarchyVersions
        
        ''' <summary>
        ''' isIncluded and its flag allow true, false or absent. Setting False without
        ''' isIncludedSpecified sends nothing.
        ''' </summary>
        Private isIncludedField As Boolean
        
        Private isIncludedFieldSpecified As Boolean
        
        ''' <summary>
        ''' This and hierarchyLevel and parentNode are RecordRef references without flags. Each
        ''' element appears only when its reference is non-Nothing.
        ''' </summary>
        Private hierarchyVersionField As RecordRef
        
        ''' <summary>
        ''' The start and end dates each carry their own flag, so an open-ended entry can send a
        ''' start date alone.
        ''' </summary>
        Private startDateField As Date
        
        Private startDateFieldSpecified As Boolean
        
        Private endDateField As Date
        
        Private endDateFieldSpecified As Boolean
        
        Private hierarchyLevelField As RecordRef
        
        Private parentNodeField As RecordRef
        
        ''' <summary>
        ''' Written only while isIncludedSpecified is True.
        ''' </summary>
        Public Property isIncluded() As Boolean
            Get
                Return Me.isIncludedField
            End Get
            Set
                Me.isIncludedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isIncludedSpecified() As Boolean
            Get
                Return Me.isIncludedFieldSpecified
            End Get
            Set
                Me.isIncludedFieldSpecified = value
            End Set
        End Property
        
        Public Property hierarchyVersion() As RecordRef
            Get
                Return Me.hierarchyVersionField
            End Get
            Set
                Me.hierarchyVersionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On read, startDateSpecified becomes True only if a startDate element was present.
        ''' Otherwise this returns the default DateTime.
        ''' </summary>
        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property startDateSpecified() As Boolean
            Get
                Return Me.startDateFieldSpecified
            End Get
            Set
                Me.startDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Governed by endDateSpecified, which is independent of startDateSpecified.
        ''' </summary>
        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endDateSpecified() As Boolean
            Get
                Return Me.endDateFieldSpecified
            End Get
            Set
                Me.endDateFieldSpecified = value
            End Set
        End Property
        
        Public Property hierarchyLevel() As RecordRef
            Get
                Return Me.hierarchyLevelField
            End Get
            Set
                Me.hierarchyLevelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A reference to the parent node. Nothing leaves the parentNode element out; no check here
        ''' prevents it referring to this same node.
        ''' </summary>
        Public Property parentNode() As RecordRef
            Get
                Return Me.parentNodeField
            End Get
            Set
                Me.parentNodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A payment card token record deriving from Record. It holds an owning entity, a payment
    ''' method, token details and descriptive card fields. Every value-type member has a Specified
    ''' flag and every string or reference is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class PaymentCardToken
        Inherits Record
        
        ''' <summary>
        ''' The entity and paymentMethod references follow the rule that Nothing means not sent.
        ''' </summary>
        Private entityField As RecordRef
        
        ''' <summary>
        ''' The mask string is stored and serialized verbatim, with no formatting or validation in
        ''' this class.
        ''' </summary>
        Private maskField As String
        
        Private paymentMethodField As RecordRef
        
        Private memoField As String
        
        ''' <summary>
        ''' The state enum is sent only together with stateSpecified True.
        ''' </summary>
        Private stateField As PaymentInstrumentState
        
        Private stateFieldSpecified As Boolean
        
        ''' <summary>
        ''' isInactive, preserveOnFile and isDefault are three separate Booleans. Each has its own
        ''' flag, so any subset can be sent while the rest stay absent.
        ''' </summary>
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private preserveOnFileField As Boolean
        
        Private preserveOnFileFieldSpecified As Boolean
        
        Private isDefaultField As Boolean
        
        Private isDefaultFieldSpecified As Boolean
        
        ''' <summary>
        ''' The token string is held and written exactly as assigned. No masking or checking happens
        ''' here.
        ''' </summary>
        Private tokenField As String
        
        ''' <summary>
        ''' The token's expiry date is paired with tokenExpirationDateSpecified and omitted unless
        ''' that flag is True.
        ''' </summary>
        Private tokenExpirationDateField As Date
        
        Private tokenExpirationDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The tokenFamily enum uses its Specified flag, while tokenNamespace and the card strings
        ''' after it need none.
        ''' </summary>
        Private tokenFamilyField As TokenFamily
        
        Private tokenFamilyFieldSpecified As Boolean
        
        Private tokenNamespaceField As String
        
        Private cardIssuerIdNumberField As String
        
        ''' <summary>
        ''' cardBrand and cardType are enums with separate flags, so either can be sent without the
        ''' other.
        ''' </summary>
        Private cardBrandField As PaymentCardBrand
        
        Private cardBrandFieldSpecified As Boolean
        
        Private cardTypeField As PaymentCardType
        
        Private cardTypeFieldSpecified As Boolean
        
        Private cardNameOnCardField As String
        
        Private cardLastFourDigitsField As String
        
        ''' <summary>
        ''' The card expiry date is separate from the token expiry date, and each has its own flag.
        ''' </summary>
        Private cardExpirationDateField As Date
        
        Private cardExpirationDateFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        ''' <summary>
        ''' Returns the stored reference as is; this class never resolves or validates it.
        ''' </summary>
        Public Property entity() As RecordRef
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
        
        Public Property mask() As String
            Get
                Return Me.maskField
            End Get
            Set
                Me.maskField = value
            End Set
        End Property
        
        Public Property paymentMethod() As RecordRef
            Get
                Return Me.paymentMethodField
            End Get
            Set
                Me.paymentMethodField = value
            End Set
        End Property
        
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read the state only after checking stateSpecified, since an unsent state still returns
        ''' the enum's starting value.
        ''' </summary>
        Public Property state() As PaymentInstrumentState
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stateSpecified() As Boolean
            Get
                Return Me.stateFieldSpecified
            End Get
            Set
                Me.stateFieldSpecified = value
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
        
        ''' <summary>
        ''' Written only while preserveOnFileSpecified is True.
        ''' </summary>
        Public Property preserveOnFile() As Boolean
            Get
                Return Me.preserveOnFileField
            End Get
            Set
                Me.preserveOnFileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preserveOnFileSpecified() As Boolean
            Get
                Return Me.preserveOnFileFieldSpecified
            End Get
            Set
                Me.preserveOnFileFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class keeps isDefault consistent across tokens of the same entity; it is
        ''' just a stored value.
        ''' </summary>
        Public Property isDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isDefaultSpecified() As Boolean
            Get
                Return Me.isDefaultFieldSpecified
            End Get
            Set
                Me.isDefaultFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setter and getter pass the string through untouched.
        ''' </summary>
        Public Property token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
        
        Public Property tokenExpirationDate() As Date
            Get
                Return Me.tokenExpirationDateField
            End Get
            Set
                Me.tokenExpirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tokenExpirationDateSpecified() As Boolean
            Get
                Return Me.tokenExpirationDateFieldSpecified
            End Get
            Set
                Me.tokenExpirationDateFieldSpecified = value
            End Set
        End Property
        
        Public Property tokenFamily() As TokenFamily
            Get
                Return Me.tokenFamilyField
            End Get
            Set
                Me.tokenFamilyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tokenFamilySpecified() As Boolean
            Get
                Return Me.tokenFamilyFieldSpecified
            End Get
            Set
                Me.tokenFamilyFieldSpecified = value
            End Set
        End Property
        
        Public Property tokenNamespace() As String
            Get
                Return Me.tokenNamespaceField
            End Get
            Set
                Me.tokenNamespaceField = value
            End Set
        End Property
        
        Public Property cardIssuerIdNumber() As String
            Get
                Return Me.cardIssuerIdNumberField
            End Get
            Set
                Me.cardIssuerIdNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only with cardBrandSpecified True. On read, the flag shows whether the element was
        ''' present.
        ''' </summary>
        Public Property cardBrand() As PaymentCardBrand
            Get
                Return Me.cardBrandField
            End Get
            Set
                Me.cardBrandField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cardBrandSpecified() As Boolean
            Get
                Return Me.cardBrandFieldSpecified
            End Get
            Set
                Me.cardBrandFieldSpecified = value
            End Set
        End Property
        
        Public Property cardType() As PaymentCardType
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cardTypeSpecified() As Boolean
            Get
                Return Me.cardTypeFieldSpecified
            End Get
            Set
                Me.cardTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property cardNameOnCard() As String
            Get
                Return Me.cardNameOnCardField
            End Get
            Set
                Me.cardNameOnCardField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The string is stored without a length or digit check.
        ''' </summary>
        Public Property cardLastFourDigits() As String
            Get
                Return Me.cardLastFourDigitsField
            End Get
            Set
                Me.cardLastFourDigitsField = value
            End Set
        End Property
        
        Public Property cardExpirationDate() As Date
            Get
                Return Me.cardExpirationDateField
            End Get
            Set
                Me.cardExpirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cardExpirationDateSpecified() As Boolean
            Get
                Return Me.cardExpirationDateFieldSpecified
            End Get
            Set
                Me.cardExpirationDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' internalId and externalId become attributes of the token element and are omitted when
        ''' Nothing.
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
    
    ''' <summary>
    ''' A general token record deriving from Record. It shares the entity, mask, state, flag and
    ''' token members of PaymentCardToken but has no card fields. It adds a list of supported
    ''' operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class GeneralToken
        Inherits Record
        
        Private entityField As RecordRef
        
        Private maskField As String
        
        ''' <summary>
        ''' Array of supported operations. Nothing omits the supportedOperationsList element
        ''' entirely.
        ''' </summary>
        Private supportedOperationsListField() As PaymentInstrumentSupportedOperation
        
        Private paymentMethodField As RecordRef
        
        Private memoField As String
        
        ''' <summary>
        ''' The state enum and the Boolean flags below follow the same Specified rule as in
        ''' PaymentCardToken.
        ''' </summary>
        Private stateField As PaymentInstrumentState
        
        Private stateFieldSpecified As Boolean
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private preserveOnFileField As Boolean
        
        Private preserveOnFileFieldSpecified As Boolean
        
        Private isDefaultField As Boolean
        
        Private isDefaultFieldSpecified As Boolean
        
        ''' <summary>
        ''' The token string, its expiry date, its family and its namespace make up the token
        ''' details. Only the expiry date and the family need Specified flags.
        ''' </summary>
        Private tokenField As String
        
        Private tokenExpirationDateField As Date
        
        Private tokenExpirationDateFieldSpecified As Boolean
        
        Private tokenFamilyField As TokenFamily
        
        Private tokenFamilyFieldSpecified As Boolean
        
        Private tokenNamespaceField As String
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property entity() As RecordRef
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
        
        Public Property mask() As String
            Get
                Return Me.maskField
            End Get
            Set
                Me.maskField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wrapper element is named supportedOperationsList, and each item is written under the
        ''' element name GeneralTokenSupportedOperationsList. IsNullable false means no item is ever
        ''' written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("GeneralTokenSupportedOperationsList", IsNullable:=false)>  _
        Public Property supportedOperationsList() As PaymentInstrumentSupportedOperation()
            Get
                Return Me.supportedOperationsListField
            End Get
            Set
                Me.supportedOperationsListField = value
            End Set
        End Property
        
        Public Property paymentMethod() As RecordRef
            Get
                Return Me.paymentMethodField
            End Get
            Set
                Me.paymentMethodField = value
            End Set
        End Property
        
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only while stateSpecified is True.
        ''' </summary>
        Public Property state() As PaymentInstrumentState
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stateSpecified() As Boolean
            Get
                Return Me.stateFieldSpecified
            End Get
            Set
                Me.stateFieldSpecified = value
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
        
        Public Property preserveOnFile() As Boolean
            Get
                Return Me.preserveOnFileField
            End Get
            Set
                Me.preserveOnFileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preserveOnFileSpecified() As Boolean
            Get
                Return Me.preserveOnFileFieldSpecified
            End Get
            Set
                Me.preserveOnFileFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only while isDefaultSpecified is True. Setting False alone sends nothing.
        ''' </summary>
        Public Property isDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isDefaultSpecified() As Boolean
            Get
                Return Me.isDefaultFieldSpecified
            End Get
            Set
                Me.isDefaultFieldSpecified = value
            End Set
        End Property
        
        Public Property token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted unless tokenExpirationDateSpecified is True.
        ''' </summary>
        Public Property tokenExpirationDate() As Date
            Get
                Return Me.tokenExpirationDateField
            End Get
            Set
                Me.tokenExpirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tokenExpirationDateSpecified() As Boolean
            Get
                Return Me.tokenExpirationDateFieldSpecified
            End Get
            Set
                Me.tokenExpirationDateFieldSpecified = value
            End Set
        End Property
        
        Public Property tokenFamily() As TokenFamily
            Get
                Return Me.tokenFamilyField
            End Get
            Set
                Me.tokenFamilyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tokenFamilySpecified() As Boolean
            Get
                Return Me.tokenFamilyFieldSpecified
            End Get
            Set
                Me.tokenFamilyFieldSpecified = value
            End Set
        End Property
        
        Public Property tokenNamespace() As String
            Get
                Return Me.tokenNamespaceField
            End Get
            Set
                Me.tokenNamespaceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the token element. Nothing leaves it out.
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
End Namespace
