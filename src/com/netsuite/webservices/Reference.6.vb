' Holds the search requests that are sent as XML for tax types, sales tax items, tax groups,
' consolidated exchange rates and cost categories; XmlSerializer reads and writes them through
' their public properties. Three layers work together. A SearchAdvanced object carries a criteria
' object, a columns row and two optional saved-search attributes. Its criteria object, a Search
' type derived from SearchRecord, holds one Basic filter set plus join filter sets for related
' records. Each Basic type, derived from SearchRecordBasic, holds one typed search field per
' filter. No member holds logic or shared state, and nothing is created on first access, so the
' caller must build and assign each nested object before reaching into it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Filter set for tax type records. SalesTaxItemSearch reuses it as taxTypeJoin, so adding or
    ''' renaming a member here also changes what a sales tax item search can send through that join.
    ''' Its XmlType namespace is the common platform one, while the Search and SearchAdvanced
    ''' wrappers in this file use the accounting lists namespace, so a single request mixes both
    ''' namespaces. DebuggerStepThrough makes the debugger step over these one-line accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TaxTypeSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Country is the only filter in this class typed as SearchEnumMultiSelectField. The other
        ''' selection filters here (externalId, internalId, nexus and the two accounts) use
        ''' SearchMultiSelectField, so code that builds these filters generically must treat country
        ''' separately.
        ''' </summary>
        Private countryField As SearchEnumMultiSelectField
        
        ''' <summary>
        ''' No XmlElement attribute overrides the names in this class, so the serializer uses each
        ''' property name, with its exact casing, as the element name; renaming description renames
        ''' the element the service receives.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' This flag and isInactive, postToItemCost, reverseCharge and taxInNetAmount are
        ''' independent boolean filters. Setting one constrains nothing else, and the class does not
        ''' check how they are combined.
        ''' </summary>
        Private doesNotAddToTotalField As SearchBooleanField
        
        ''' <summary>
        ''' externalId (a selection) and externalIdString (text) both address the external
        ''' identifier. Nothing here stops a caller from setting both, and each one that is not
        ''' Nothing is written as its own element.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' internalId here pairs with internalIdNumber, which uses SearchLongField. Like the
        ''' external id pair, the two are separate elements, and the class does not require or
        ''' forbid using both.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Nexus is a plain multi-select filter, unlike the enum-based country filter above, even
        ''' though both are selection filters on the same record.
        ''' </summary>
        Private nexusField As SearchMultiSelectField
        
        ''' <summary>
        ''' payablesAccount and receivablesAccount share a type but are separate elements, so a
        ''' value meant for one has no effect when it is assigned to the other.
        ''' </summary>
        Private payablesAccountField As SearchMultiSelectField
        
        Private postToItemCostField As SearchBooleanField
        
        Private receivablesAccountField As SearchMultiSelectField
        
        Private reverseChargeField As SearchBooleanField
        
        Private taxInNetAmountField As SearchBooleanField
        
        '''<remarks/>
        Public Property country() As SearchEnumMultiSelectField
            Get
                ' Getters return the stored field unchanged and create nothing, so on a new
                ' TaxTypeSearchBasic the country property is Nothing until a field object is
                ' assigned to it.
                Return Me.countryField
            End Get
            Set
                ' Setters accept any value, including Nothing, without validation. Assigning
                ' Nothing leaves that filter's element out of the serialized request.
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property doesNotAddToTotal() As SearchBooleanField
            Get
                Return Me.doesNotAddToTotalField
            End Get
            Set
                Me.doesNotAddToTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nexus() As SearchMultiSelectField
            Get
                Return Me.nexusField
            End Get
            Set
                Me.nexusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payablesAccount() As SearchMultiSelectField
            Get
                Return Me.payablesAccountField
            End Get
            Set
                Me.payablesAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property postToItemCost() As SearchBooleanField
            Get
                Return Me.postToItemCostField
            End Get
            Set
                Me.postToItemCostField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property receivablesAccount() As SearchMultiSelectField
            Get
                Return Me.receivablesAccountField
            End Get
            Set
                Me.receivablesAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property reverseCharge() As SearchBooleanField
            Get
                Return Me.reverseChargeField
            End Get
            Set
                Me.reverseChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxInNetAmount() As SearchBooleanField
            Get
                ' As with every getter here, this one reads only its own backing field, so the
                ' order in which properties are set does not matter.
                Return Me.taxInNetAmountField
            End Get
            Set
                Me.taxInNetAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class SalesTaxItemSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced search request for sales tax items. It pairs a SalesTaxItemSearch in criteria
        ''' with a SalesTaxItemSearchRow in columns. Either can be left Nothing on its own, and the
        ''' serializer then omits that element.
        ''' </summary>
        Private criteriaField As SalesTaxItemSearch
        
        Private columnsField As SalesTaxItemSearchRow
        
        ''' <summary>
        ''' XmlAttribute makes this string an attribute on the element written for this object, not
        ''' a child element. When it is Nothing, no attribute is written.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' This second attribute is independent of savedSearchId. The class lets a caller set both
        ''' at once and leaves any choice between them to the receiver.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As SalesTaxItemSearch
            Get
                ' criteria starts as Nothing because SalesTaxItemSearch is a class and nothing
                ' here creates it. For example, advanced.criteria.basic.name on a new object
                ' throws NullReferenceException at criteria; assign a new SalesTaxItemSearch and a
                ' new SalesTaxItemSearchBasic first.
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As SalesTaxItemSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' The attribute getters return the stored string as is, with no trimming or
                ' defaulting.
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class SalesTaxItemSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for sales tax items. basic filters the items themselves, taxTypeJoin applies a
        ''' TaxTypeSearchBasic from this file, and userJoin applies an EmployeeSearchBasic. Every
        ''' part that is not Nothing is written inside the one criteria element.
        ''' </summary>
        Private basicField As SalesTaxItemSearchBasic
        
        ''' <summary>
        ''' Because this join reuses TaxTypeSearchBasic, each tax type filter, from country through
        ''' taxInNetAmount, is also available through a sales tax item search.
        ''' </summary>
        Private taxTypeJoinField As TaxTypeSearchBasic
        
        ''' <summary>
        ''' TaxGroupSearch uses the same EmployeeSearchBasic join type, so changing that type
        ''' affects both searches.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' XmlElement("customSearchJoin") on the property writes each array item as its own
        ''' customSearchJoin element directly inside the criteria, with no wrapping array element. A
        ''' Nothing or empty array writes none.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As SalesTaxItemSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxTypeJoin() As TaxTypeSearchBasic
            Get
                Return Me.taxTypeJoinField
            End Get
            Set
                Me.taxTypeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the stored array itself, so changing an item through the returned array
                ' changes what is serialized later. Arrays cannot grow in place, so adding a join
                ' means building a longer array and assigning it.
                Return Me.customSearchJoinField
            End Get
            Set
                ' When reading XML, the serializer collects the repeated customSearchJoin elements
                ' into an array and passes it through this setter, so the property needs its Set
                ' to be filled on deserialization.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SalesTaxItemSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Filter set for the sales tax items themselves, in the common platform namespace like the
        ''' other Basic types. It shares the id, name, description and isInactive filters with
        ''' TaxTypeSearchBasic and adds itemId and taxType.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' itemId and name are separate text filters with the same field type. A value placed in
        ''' the wrong one is still sent, just under the other element name.
        ''' </summary>
        Private itemIdField As SearchStringField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' This taxType filter belongs to the item, while taxTypeJoin on SalesTaxItemSearch carries
        ''' a full TaxTypeSearchBasic. They are written as different elements at different levels,
        ''' and both may be set.
        ''' </summary>
        Private taxTypeField As SearchMultiSelectField
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                ' Like every getter in this class, it returns Nothing until the caller assigns a
                ' field object.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemId() As SearchStringField
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxType() As SearchMultiSelectField
            Get
                Return Me.taxTypeField
            End Get
            Set
                ' Assigning through this setter replaces any earlier taxType field object rather
                ' than merging with it.
                Me.taxTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class TaxGroupSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Has the same shape as SalesTaxItemSearchAdvanced, but with TaxGroupSearch criteria and
        ''' TaxGroupSearchRow columns. Code that fills one can be adapted to the other by swapping
        ''' these two types.
        ''' </summary>
        Private criteriaField As TaxGroupSearch
        
        Private columnsField As TaxGroupSearchRow
        
        ''' <summary>
        ''' Written as an attribute, not an element, like savedSearchId on the other Advanced types
        ''' in this file.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As TaxGroupSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As TaxGroupSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class TaxGroupSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for tax groups, with basic filters and an employee join only. Unlike
        ''' SalesTaxItemSearch, it has no tax type join and no customSearchJoin array, so those
        ''' filters cannot be expressed through this type.
        ''' </summary>
        Private basicField As TaxGroupSearchBasic
        
        ''' <summary>
        ''' An unset userJoin sends no join element, and the request then relies on basic alone.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As TaxGroupSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TaxGroupSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' The largest filter set in this file. It mixes text filters (city, county, zip,
        ''' description, itemId), selection filters (state, subsidiary, taxItem1, taxItem2,
        ''' taxType), double filters (rate, unitPrice1, unitPrice2) and boolean flags. Each one is
        ''' independent and optional.
        ''' </summary>
        Private cityField As SearchStringField
        
        ''' <summary>
        ''' As in TaxTypeSearchBasic, country here is an enum multi-select, while state below is a
        ''' plain multi-select.
        ''' </summary>
        Private countryField As SearchEnumMultiSelectField
        
        Private countyField As SearchStringField
        
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' includeChildren, isDefault and piggyBack are boolean filters. Leaving one as Nothing
        ''' sends no element, which in the XML differs from sending a field whose value is false.
        ''' </summary>
        Private includeChildrenField As SearchBooleanField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isDefaultField As SearchBooleanField
        
        Private isInactiveField As SearchBooleanField
        
        Private itemIdField As SearchStringField
        
        ''' <summary>
        ''' piggyBack is used as it stands, as a boolean filter with the same type as the flags
        ''' around it.
        ''' </summary>
        Private piggyBackField As SearchBooleanField
        
        ''' <summary>
        ''' rate and the two unit prices use SearchDoubleField, the only double filters in this
        ''' file. Every other numeric filter here is the SearchLongField on internalIdNumber.
        ''' </summary>
        Private rateField As SearchDoubleField
        
        Private stateField As SearchMultiSelectField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' taxItem1 and taxItem2 have identical types but are distinct elements whose digits are
        ''' part of the element names, so swapping the values changes the request.
        ''' </summary>
        Private taxItem1Field As SearchMultiSelectField
        
        Private taxItem2Field As SearchMultiSelectField
        
        Private taxTypeField As SearchMultiSelectField
        
        ''' <summary>
        ''' unitPrice1 and unitPrice2 follow the same pairing as the two tax item filters above and
        ''' are likewise kept apart.
        ''' </summary>
        Private unitPrice1Field As SearchDoubleField
        
        Private unitPrice2Field As SearchDoubleField
        
        ''' <summary>
        ''' zip, city and county are text filters, while state is a selection filter. A state value
        ''' therefore goes into a SearchMultiSelectField, not into a string field.
        ''' </summary>
        Private zipField As SearchStringField
        
        '''<remarks/>
        Public Property city() As SearchStringField
            Get
                ' Returns the stored city field without creating one, so chained access on a new
                ' object fails until one is assigned.
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property country() As SearchEnumMultiSelectField
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property county() As SearchStringField
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property includeChildren() As SearchBooleanField
            Get
                Return Me.includeChildrenField
            End Get
            Set
                Me.includeChildrenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isDefault() As SearchBooleanField
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemId() As SearchStringField
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property piggyBack() As SearchBooleanField
            Get
                Return Me.piggyBackField
            End Get
            Set
                Me.piggyBackField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rate() As SearchDoubleField
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property state() As SearchMultiSelectField
            Get
                Return Me.stateField
            End Get
            Set
                ' Replacing state here drops any earlier state field object that this instance
                ' held.
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxItem1() As SearchMultiSelectField
            Get
                Return Me.taxItem1Field
            End Get
            Set
                Me.taxItem1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxItem2() As SearchMultiSelectField
            Get
                Return Me.taxItem2Field
            End Get
            Set
                Me.taxItem2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxType() As SearchMultiSelectField
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property unitPrice1() As SearchDoubleField
            Get
                Return Me.unitPrice1Field
            End Get
            Set
                Me.unitPrice1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property unitPrice2() As SearchDoubleField
            Get
                Return Me.unitPrice2Field
            End Get
            Set
                Me.unitPrice2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property zip() As SearchStringField
            Get
                Return Me.zipField
            End Get
            Set
                ' This last setter, like the others, has no side effects on sibling filters.
                Me.zipField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ConsolidatedExchangeRateSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced request for consolidated exchange rates. It has the same four-member shape as
        ''' the other Advanced types, with ConsolidatedExchangeRateSearch criteria and a
        ''' ConsolidatedExchangeRateSearchRow for columns.
        ''' </summary>
        Private criteriaField As ConsolidatedExchangeRateSearch
        
        Private columnsField As ConsolidatedExchangeRateSearchRow
        
        ''' <summary>
        ''' Written as an attribute on this request's element; no attribute is written when it is
        ''' Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ConsolidatedExchangeRateSearch
            Get
                ' criteria is Nothing until assigned, so a new ConsolidatedExchangeRateSearch must
                ' be set before any filter is reached through it.
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ConsolidatedExchangeRateSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class CostCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced request for cost categories. Its criteria is the CostCategorySearch below,
        ''' whose joins reach account and transaction filters.
        ''' </summary>
        Private criteriaField As CostCategorySearch
        
        Private columnsField As CostCategorySearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CostCategorySearch
            Get
                ' Chained access such as criteria.accountJoin throws NullReferenceException until
                ' a CostCategorySearch is assigned here.
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CostCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class CostCategorySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for cost categories: basic filters plus joins through AccountSearchBasic and
        ''' TransactionSearchBasic. Each join is a separate element, and any combination may be set,
        ''' including none.
        ''' </summary>
        Private basicField As CostCategorySearchBasic
        
        ''' <summary>
        ''' accountJoin carries a full AccountSearchBasic filter set, not a single reference.
        ''' </summary>
        Private accountJoinField As AccountSearchBasic
        
        ''' <summary>
        ''' transactionJoin carries a full TransactionSearchBasic filter set; when it is Nothing, no
        ''' transaction element is written.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        '''<remarks/>
        Public Property basic() As CostCategorySearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountJoin() As AccountSearchBasic
            Get
                Return Me.accountJoinField
            End Get
            Set
                Me.accountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                ' Returns the stored join unchanged; nothing here builds a default
                ' TransactionSearchBasic.
                Return Me.transactionJoinField
            End Get
            Set
                ' Accepts Nothing, which clears the transaction join so it is omitted from the
                ' next serialization.
                Me.transactionJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
