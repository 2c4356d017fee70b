' Builds the XML request objects for searches on inbound shipments, HCM jobs, payroll items,
' employees, usage records and accounting transactions. Each record uses the same three layers. A
' *SearchAdvanced object holds a criteria object, a columns row object and two saved-search
' identifiers. The *Search criteria object holds a basic filter object, joined filters on related
' records and custom joins. The *SearchBasic object holds one filter object per searchable field.
' Callers fill these properties from the top down and XmlSerializer walks the graph, writing each
' member that is not Nothing, so no call order is needed and an unset member is simply left out.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' The attributes mark the class for runtime serialization, make the debugger step over its
    ''' accessors, keep it in code view rather than a designer, and bind its XML schema type to the
    ''' purchases transactions namespace, which differs from the common namespace used by
    ''' InboundShipmentSearchBasic below.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class InboundShipmentSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the filter tree for the search; if left Nothing, XmlSerializer writes no criteria
        ''' element, so the request carries no filters from this object.
        ''' </summary>
        Private criteriaField As InboundShipmentSearch
        
        ''' <summary>
        ''' Holds the row object for the same record type as the criteria, InboundShipmentSearchRow,
        ''' so the criteria and columns of one advanced search always refer to the same kind of
        ''' record.
        ''' </summary>
        Private columnsField As InboundShipmentSearchRow
        
        ''' <summary>
        ''' Saved-search identifiers are kept as plain strings with no parsing or range check, so
        ''' any text assigned here is sent unchanged.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' Like every accessor in this file, the getter returns the stored reference and the setter
        ''' stores the assigned value without validation, events or side effects.
        ''' </summary>
        Public Property criteria() As InboundShipmentSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As InboundShipmentSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttributeAttribute writes this value as an attribute on the advanced search element
        ''' rather than as a child element; when the string is Nothing the attribute is omitted
        ''' entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No code here links this value to savedSearchId: either, both or neither may be set, and
        ''' each is written as its own attribute only when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The filter set for inbound shipments derives from SearchRecordBasic, not SearchRecord, and
    ''' its XML type sits in the common platform namespace, so it can be placed wherever a
    ''' SearchRecordBasic is typed.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class InboundShipmentSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Each private field below backs one filter property. A field left Nothing produces no
        ''' element, so a caller sets only the filters it wants and the rest drop out of the
        ''' request.
        ''' </summary>
        Private actualDeliveryDateField As SearchDateField
        
        Private actualShippingDateField As SearchDateField
        
        Private billOfLadingField As SearchStringField
        
        Private createdDateField As SearchDateField
        
        ''' <summary>
        ''' Currency is filtered with a multi-select field, whereas the landed cost and shipment
        ''' base currencies further down each have their own multi-select field, so the three
        ''' currency filters are independent.
        ''' </summary>
        Private currencyField As SearchMultiSelectField
        
        Private descriptionField As SearchStringField
        
        Private expectedDeliveryDateField As SearchDateField
        
        ''' <summary>
        ''' Expected rate, PO rate and PO amount each use their own SearchDoubleField, so a numeric
        ''' filter set on one is not shared with the others.
        ''' </summary>
        Private expectedRateField As SearchDoubleField
        
        Private expectedShippingDateField As SearchDateField
        
        ''' <summary>
        ''' The external document number uses a multi-select filter rather than a string filter,
        ''' unlike billOfLading, description, memo and vesselNumber, which take SearchStringField.
        ''' </summary>
        Private externalDocumentNumberField As SearchMultiSelectField
        
        ''' <summary>
        ''' External identity can be filtered two ways: as a multi-select on externalId, or as text
        ''' on externalIdString. Both fields are independent and may be set together.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private incotermField As SearchMultiSelectField
        
        ''' <summary>
        ''' Internal identity likewise has two forms: a multi-select on internalId and a numeric
        ''' SearchLongField on internalIdNumber, the only long-typed filter in this class.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private itemField As SearchMultiSelectField
        
        ''' <summary>
        ''' The item effective date and item exchange rate sit beside the landed cost effective date
        ''' and exchange rate further down. Each pair uses a date field and a double field.
        ''' </summary>
        Private itemEffectiveDateField As SearchDateField
        
        Private itemExchangeRateField As SearchDoubleField
        
        ''' <summary>
        ''' The allocation method uses SearchEnumMultiSelectField, as does status further down;
        ''' every other multi-select filter in this class uses SearchMultiSelectField.
        ''' </summary>
        Private landedCostAllocationMethodField As SearchEnumMultiSelectField
        
        Private landedCostAmountField As SearchDoubleField
        
        Private landedCostCostCategoryField As SearchMultiSelectField
        
        Private landedCostCurrencyField As SearchMultiSelectField
        
        Private landedCostEffectiveDateField As SearchDateField
        
        Private landedCostExchangeRateField As SearchDoubleField
        
        Private memoField As SearchStringField
        
        Private poAmountField As SearchDoubleField
        
        Private poRateField As SearchDoubleField
        
        Private purchaseOrderField As SearchMultiSelectField
        
        ''' <summary>
        ''' The four quantity filters (billed, expected, received, remaining) are separate
        ''' SearchDoubleField objects; nothing here derives one from another or checks that they
        ''' agree.
        ''' </summary>
        Private quantityBilledField As SearchDoubleField
        
        Private quantityExpectedField As SearchDoubleField
        
        Private quantityReceivedField As SearchDoubleField
        
        Private quantityRemainingField As SearchDoubleField
        
        Private receivingLocationField As SearchMultiSelectField
        
        Private shipmentBaseCurrencyField As SearchMultiSelectField
        
        Private shipmentNumberField As SearchMultiSelectField
        
        ''' <summary>
        ''' Status is one of only two enum-based multi-select filters in this class, so the values
        ''' it accepts are governed by SearchEnumMultiSelectField rather than by record references.
        ''' </summary>
        Private statusField As SearchEnumMultiSelectField
        
        Private totalUnitCostField As SearchDoubleField
        
        Private unitField As SearchMultiSelectField
        
        Private unitLandedCostField As SearchDoubleField
        
        Private vendorField As SearchMultiSelectField
        
        Private vesselNumberField As SearchStringField
        
        ''' <summary>
        ''' The custom field filters are held as an array rather than as named properties, so any
        ''' number of SearchCustomField entries can be attached; a Nothing array writes no
        ''' customFieldList element.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        Public Property actualDeliveryDate() As SearchDateField
            Get
                Return Me.actualDeliveryDateField
            End Get
            Set
                Me.actualDeliveryDateField = value
            End Set
        End Property
        
        Public Property actualShippingDate() As SearchDateField
            Get
                Return Me.actualShippingDateField
            End Get
            Set
                Me.actualShippingDateField = value
            End Set
        End Property
        
        Public Property billOfLading() As SearchStringField
            Get
                Return Me.billOfLadingField
            End Get
            Set
                Me.billOfLadingField = value
            End Set
        End Property
        
        Public Property createdDate() As SearchDateField
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        Public Property currency() As SearchMultiSelectField
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property expectedDeliveryDate() As SearchDateField
            Get
                Return Me.expectedDeliveryDateField
            End Get
            Set
                Me.expectedDeliveryDateField = value
            End Set
        End Property
        
        Public Property expectedRate() As SearchDoubleField
            Get
                Return Me.expectedRateField
            End Get
            Set
                Me.expectedRateField = value
            End Set
        End Property
        
        Public Property expectedShippingDate() As SearchDateField
            Get
                Return Me.expectedShippingDateField
            End Get
            Set
                Me.expectedShippingDateField = value
            End Set
        End Property
        
        Public Property externalDocumentNumber() As SearchMultiSelectField
            Get
                Return Me.externalDocumentNumberField
            End Get
            Set
                Me.externalDocumentNumberField = value
            End Set
        End Property
        
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        Public Property incoterm() As SearchMultiSelectField
            Get
                Return Me.incotermField
            End Get
            Set
                Me.incotermField = value
            End Set
        End Property
        
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        Public Property itemEffectiveDate() As SearchDateField
            Get
                Return Me.itemEffectiveDateField
            End Get
            Set
                Me.itemEffectiveDateField = value
            End Set
        End Property
        
        Public Property itemExchangeRate() As SearchDoubleField
            Get
                Return Me.itemExchangeRateField
            End Get
            Set
                Me.itemExchangeRateField = value
            End Set
        End Property
        
        Public Property landedCostAllocationMethod() As SearchEnumMultiSelectField
            Get
                Return Me.landedCostAllocationMethodField
            End Get
            Set
                Me.landedCostAllocationMethodField = value
            End Set
        End Property
        
        Public Property landedCostAmount() As SearchDoubleField
            Get
                Return Me.landedCostAmountField
            End Get
            Set
                Me.landedCostAmountField = value
            End Set
        End Property
        
        Public Property landedCostCostCategory() As SearchMultiSelectField
            Get
                Return Me.landedCostCostCategoryField
            End Get
            Set
                Me.landedCostCostCategoryField = value
            End Set
        End Property
        
        Public Property landedCostCurrency() As SearchMultiSelectField
            Get
                Return Me.landedCostCurrencyField
            End Get
            Set
                Me.landedCostCurrencyField = value
            End Set
        End Property
        
        Public Property landedCostEffectiveDate() As SearchDateField
            Get
                Return Me.landedCostEffectiveDateField
            End Get
            Set
                Me.landedCostEffectiveDateField = value
            End Set
        End Property
        
        Public Property landedCostExchangeRate() As SearchDoubleField
            Get
                Return Me.landedCostExchangeRateField
            End Get
            Set
                Me.landedCostExchangeRateField = value
            End Set
        End Property
        
        Public Property memo() As SearchStringField
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property poAmount() As SearchDoubleField
            Get
                Return Me.poAmountField
            End Get
            Set
                Me.poAmountField = value
            End Set
        End Property
        
        Public Property poRate() As SearchDoubleField
            Get
                Return Me.poRateField
            End Get
            Set
                Me.poRateField = value
            End Set
        End Property
        
        Public Property purchaseOrder() As SearchMultiSelectField
            Get
                Return Me.purchaseOrderField
            End Get
            Set
                Me.purchaseOrderField = value
            End Set
        End Property
        
        Public Property quantityBilled() As SearchDoubleField
            Get
                Return Me.quantityBilledField
            End Get
            Set
                Me.quantityBilledField = value
            End Set
        End Property
        
        Public Property quantityExpected() As SearchDoubleField
            Get
                Return Me.quantityExpectedField
            End Get
            Set
                Me.quantityExpectedField = value
            End Set
        End Property
        
        Public Property quantityReceived() As SearchDoubleField
            Get
                Return Me.quantityReceivedField
            End Get
            Set
                Me.quantityReceivedField = value
            End Set
        End Property
        
        Public Property quantityRemaining() As SearchDoubleField
            Get
                Return Me.quantityRemainingField
            End Get
            Set
                Me.quantityRemainingField = value
            End Set
        End Property
        
        Public Property receivingLocation() As SearchMultiSelectField
            Get
                Return Me.receivingLocationField
            End Get
            Set
                Me.receivingLocationField = value
            End Set
        End Property
        
        Public Property shipmentBaseCurrency() As SearchMultiSelectField
            Get
                Return Me.shipmentBaseCurrencyField
            End Get
            Set
                Me.shipmentBaseCurrencyField = value
            End Set
        End Property
        
        Public Property shipmentNumber() As SearchMultiSelectField
            Get
                Return Me.shipmentNumberField
            End Get
            Set
                Me.shipmentNumberField = value
            End Set
        End Property
        
        Public Property status() As SearchEnumMultiSelectField
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property totalUnitCost() As SearchDoubleField
            Get
                Return Me.totalUnitCostField
            End Get
            Set
                Me.totalUnitCostField = value
            End Set
        End Property
        
        Public Property unit() As SearchMultiSelectField
            Get
                Return Me.unitField
            End Get
            Set
                Me.unitField = value
            End Set
        End Property
        
        Public Property unitLandedCost() As SearchDoubleField
            Get
                Return Me.unitLandedCostField
            End Get
            Set
                Me.unitLandedCostField = value
            End Set
        End Property
        
        Public Property vendor() As SearchMultiSelectField
            Get
                Return Me.vendorField
            End Get
            Set
                Me.vendorField = value
            End Set
        End Property
        
        Public Property vesselNumber() As SearchStringField
            Get
                Return Me.vesselNumberField
            End Get
            Set
                Me.vesselNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItemAttribute writes the array as a customFieldList wrapper element with one
        ''' customField child per entry in the core platform namespace. IsNullable:=false means
        ''' entries are not written as xsi:nil elements. For example, a two-entry array yields one
        ''' wrapper holding two customField children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The advanced search for HCM jobs has the same four-member shape as
    ''' InboundShipmentSearchAdvanced but pairs HcmJobSearch with HcmJobSearchRow in the employees
    ''' lists namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.lists.webservices.netsuite.com")>  _
    Public Class HcmJobSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' The criteria type is HcmJobSearch, defined next, which carries both the job filters and
        ''' an employee join.
        ''' </summary>
        Private criteriaField As HcmJobSearch
        
        Private columnsField As HcmJobSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As HcmJobSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As HcmJobSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with every advanced search class here, both saved-search identifiers are XML
        ''' attributes and are left out of the output when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The criteria for HCM jobs combines one HcmJobSearchBasic for the job itself with an
    ''' EmployeeSearchBasic applied through a join, plus any custom joins.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.lists.webservices.netsuite.com")>  _
    Public Class HcmJobSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the filters on the job record's own fields. If it is Nothing, only the joins and
        ''' custom joins can contribute conditions.
        ''' </summary>
        Private basicField As HcmJobSearchBasic
        
        ''' <summary>
        ''' The join reuses EmployeeSearchBasic, the same type that EmployeeSearch uses for its own
        ''' basic filters, so one filter object shape serves both direct employee searches and this
        ''' joined one.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Custom joins are an array so that several can be attached; unlike customFieldList, they
        ''' are not wrapped in a container element.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As HcmJobSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute with an array makes the serializer write each entry as a repeated
        ''' customSearchJoin element directly under the parent; three entries yield three sibling
        ''' elements and a Nothing array yields none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' HCM job filters are a small SearchRecordBasic type in the common namespace. EmployeeSearch
    ''' reuses it as its hcmJobJoin, so filters built here apply both to direct job searches and to
    ''' employee searches joined to jobs.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class HcmJobSearchBasic
        Inherits SearchRecordBasic
        
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' As in the inbound shipment filters, internal identity has a multi-select form here and a
        ''' long-typed numeric form on internalIdNumber.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' isInactive is the only SearchBooleanField in this file, so it is the one filter here
        ''' that takes a boolean condition.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' The job identifier and the title are both string filters and are independent of each
        ''' other and of description.
        ''' </summary>
        Private jobIdField As SearchStringField
        
        Private titleField As SearchStringField
        
        Private customFieldListField() As SearchCustomField
        
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        Public Property jobId() As SearchStringField
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        Public Property title() As SearchStringField
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized the same way as the inbound shipment custom field list: one customFieldList
        ''' wrapper with a customField child per entry in the core namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The advanced search for payroll items pairs PayrollItemSearch criteria with
    ''' PayrollItemSearchRow columns and uses the same attribute-based saved-search identifiers as
    ''' the other advanced classes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.lists.webservices.netsuite.com")>  _
    Public Class PayrollItemSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' PayrollItemSearch, defined next, has no record joins, so this criteria can carry only
        ''' basic filters and custom joins.
        ''' </summary>
        Private criteriaField As PayrollItemSearch
        
        Private columnsField As PayrollItemSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As PayrollItemSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As PayrollItemSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The criteria for payroll items is the simplest *Search class in the file: a basic filter
    ''' object and a custom join array, with no named joins to related records.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.lists.webservices.netsuite.com")>  _
    Public Class PayrollItemSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' PayrollItemSearchBasic is referenced but not defined here. This class only stores the
        ''' reference and passes it to the serializer.
        ''' </summary>
        Private basicField As PayrollItemSearchBasic
        
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As PayrollItemSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as repeated customSearchJoin elements with no wrapper, the same as the other
        ''' *Search classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The advanced search for employees pairs EmployeeSearch criteria with EmployeeSearchRow
    ''' columns in the employees lists namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.lists.webservices.netsuite.com")>  _
    Public Class EmployeeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' EmployeeSearch carries the largest set of joins in this file, so this criteria property
        ''' can express filters that span many related records in one request.
        ''' </summary>
        Private criteriaField As EmployeeSearch
        
        Private columnsField As EmployeeSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As EmployeeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As EmployeeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The criteria for employees combines basic employee filters with sixteen joins to related
    ''' record types and any custom joins. Each join is a separate SearchRecordBasic-typed property
    ''' that is serialized only when set.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.lists.webservices.netsuite.com")>  _
    Public Class EmployeeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the filters on the employee's own fields, typed as EmployeeSearchBasic, the same
        ''' type used by userJoin and by HcmJobSearch.employeeJoin.
        ''' </summary>
        Private basicField As EmployeeSearchBasic
        
        Private campaignResponseJoinField As CampaignSearchBasic
        
        Private chargeJoinField As ChargeSearchBasic
        
        Private departmentJoinField As DepartmentSearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' Reuses HcmJobSearchBasic from this file, so the job filters defined above can also
        ''' restrict an employee search.
        ''' </summary>
        Private hcmJobJoinField As HcmJobSearchBasic
        
        Private locationJoinField As LocationSearchBasic
        
        Private managedJobJoinField As JobSearchBasic
        
        ''' <summary>
        ''' Three joins share MessageSearchBasic (messagesJoin, messagesFromJoin, messagesToJoin).
        ''' They are told apart only by their element names, so a filter placed on the wrong
        ''' property still serializes but under a different join.
        ''' </summary>
        Private messagesJoinField As MessageSearchBasic
        
        Private messagesFromJoinField As MessageSearchBasic
        
        Private messagesToJoinField As MessageSearchBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchBasic
        
        Private subsidiaryJoinField As SubsidiarySearchBasic
        
        Private timeJoinField As TimeBillSearchBasic
        
        Private transactionJoinField As TransactionSearchBasic
        
        ''' <summary>
        ''' This join reuses EmployeeSearchBasic, the same type as basic, but it is a separate
        ''' property and element, so filters set here are not merged with those in basic.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' The custom join array is serialized through the XmlElementAttribute on customSearchJoin
        ''' further down, so entries appear as siblings after the named joins.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As EmployeeSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property campaignResponseJoin() As CampaignSearchBasic
            Get
                Return Me.campaignResponseJoinField
            End Get
            Set
                Me.campaignResponseJoinField = value
            End Set
        End Property
        
        Public Property chargeJoin() As ChargeSearchBasic
            Get
                Return Me.chargeJoinField
            End Get
            Set
                Me.chargeJoinField = value
            End Set
        End Property
        
        Public Property departmentJoin() As DepartmentSearchBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property hcmJobJoin() As HcmJobSearchBasic
            Get
                Return Me.hcmJobJoinField
            End Get
            Set
                Me.hcmJobJoinField = value
            End Set
        End Property
        
        Public Property locationJoin() As LocationSearchBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property
        
        Public Property managedJobJoin() As JobSearchBasic
            Get
                Return Me.managedJobJoinField
            End Get
            Set
                Me.managedJobJoinField = value
            End Set
        End Property
        
        Public Property messagesJoin() As MessageSearchBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        Public Property messagesFromJoin() As MessageSearchBasic
            Get
                Return Me.messagesFromJoinField
            End Get
            Set
                Me.messagesFromJoinField = value
            End Set
        End Property
        
        Public Property messagesToJoin() As MessageSearchBasic
            Get
                Return Me.messagesToJoinField
            End Get
            Set
                Me.messagesToJoinField = value
            End Set
        End Property
        
        Public Property resourceAllocationJoin() As ResourceAllocationSearchBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property
        
        Public Property subsidiaryJoin() As SubsidiarySearchBasic
            Get
                Return Me.subsidiaryJoinField
            End Get
            Set
                Me.subsidiaryJoinField = value
            End Set
        End Property
        
        Public Property timeJoin() As TimeBillSearchBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                Me.timeJoinField = value
            End Set
        End Property
        
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The advanced search for usage records pairs UsageSearch criteria with UsageSearchRow
    ''' columns. Its XML type is in the sales transactions namespace rather than the employees lists
    ''' namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class UsageSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' UsageSearch, defined next, carries joins to charge, customer and item records alongside
        ''' its basic filters.
        ''' </summary>
        Private criteriaField As UsageSearch
        
        Private columnsField As UsageSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As UsageSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As UsageSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The criteria for usage records combines basic usage filters with four joins and any custom
    ''' joins, all serialized only when they are not Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class UsageSearch
        Inherits SearchRecord
        
        Private basicField As UsageSearchBasic
        
        ''' <summary>
        ''' Reuses ChargeSearchBasic, the same join type that EmployeeSearch exposes as chargeJoin.
        ''' </summary>
        Private chargeJoinField As ChargeSearchBasic
        
        Private customerJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' itemJoin and subscriptionPlanJoin both use ItemSearchBasic. They are distinguished only
        ''' by property and element name, so the same filter type can constrain two different
        ''' related item records independently.
        ''' </summary>
        Private itemJoinField As ItemSearchBasic
        
        Private subscriptionPlanJoinField As ItemSearchBasic
        
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As UsageSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property chargeJoin() As ChargeSearchBasic
            Get
                Return Me.chargeJoinField
            End Get
            Set
                Me.chargeJoinField = value
            End Set
        End Property
        
        Public Property customerJoin() As CustomerSearchBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        Public Property itemJoin() As ItemSearchBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property
        
        Public Property subscriptionPlanJoin() As ItemSearchBasic
            Get
                Return Me.subscriptionPlanJoinField
            End Get
            Set
                Me.subscriptionPlanJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Custom joins are written as repeated customSearchJoin elements directly under the usage
        ''' criteria, with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The advanced search for accounting transactions follows the same criteria, columns and
    ''' saved-search layout as the other advanced classes, in the sales transactions namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class AccountingTransactionSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' The criteria and columns types, AccountingTransactionSearch and
        ''' AccountingTransactionSearchRow, are referenced but not defined here. This class only
        ''' holds them for serialization.
        ''' </summary>
        Private criteriaField As AccountingTransactionSearch
        
        Private columnsField As AccountingTransactionSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As AccountingTransactionSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As AccountingTransactionSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute on the advanced search element and omitted when Nothing, the
        ''' same as the saved-search identifiers of every advanced class in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like savedSearchId, this identifier is stored and sent unchanged with no check against
        ''' the other identifier or the criteria.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
End Namespace
