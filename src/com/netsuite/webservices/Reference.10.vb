' Holds search requests for a SOAP web service as plain XML-serializable data objects, with no
' logic beyond storing and returning references. The classes form three layers. A SearchBasic
' class holds field-level criteria for one record type. A Search class bundles one basic object
' with join criteria, each typed as another record's basic class. A SearchAdvanced class pairs a
' Search with a result-column object and saved-search identifiers. Callers fill only the
' properties they need; any property left as Nothing produces no XML when XmlSerializer writes the
' request. No setter checks or copies its value, so every combination is passed through exactly as
' assigned.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' XmlType puts this type, and by default its member elements, in the common namespace, while
    ''' the Search and SearchAdvanced wrappers further down use record-specific namespaces; changing
    ''' it changes the wire format. Serializable lets runtime serializers copy the private fields,
    ''' and DebuggerStepThrough makes the debugger skip over these accessors. Its own members are
    ''' criteria objects only, with no joins, so nesting of search objects ends at this level.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PayrollItemSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Every field starts as Nothing, and XmlSerializer writes no element for a null reference,
        ''' so an untouched criterion does not appear in the request at all. Property names, not
        ''' field names, become the XML element names, and they match exactly, including lower case.
        ''' Renaming a property changes the XML; renaming a field changes only runtime-serialized
        ''' state.
        ''' </summary>
        Private expenseAccountField As SearchMultiSelectField
        
        ''' <summary>
        ''' externalId and externalIdString are separate elements with different criterion types, a
        ''' multi-select and a string match. Setting both sends both, and nothing in this class
        ''' reconciles them.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' internalId and internalIdNumber follow the same pattern: a multi-select criterion and a
        ''' long-valued criterion serialized as two independent elements.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' This is the only enum multi-select criterion in this class; the account, subsidiary and
        ''' vendor criteria use the plain SearchMultiSelectField type instead.
        ''' </summary>
        Private itemTypeNoHierarchyField As SearchEnumMultiSelectField
        
        Private liabilityAccountField As SearchMultiSelectField
        
        Private nameField As SearchStringField
        
        Private subsidiaryField As SearchMultiSelectField
        
        Private vendorField As SearchMultiSelectField
        
        ''' <summary>
        ''' Array-valued field, Nothing by default; the attribute on customFieldList gives it a
        ''' different XML shape from the single-valued criteria above.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property expenseAccount() As SearchMultiSelectField
            Get
                ' The getter returns the stored reference itself, so editing the returned
                ' criterion object edits this search as well. Every property getter in this file
                ' behaves this way.
                Return Me.expenseAccountField
            End Get
            Set
                ' Assigning Nothing clears the criterion so it drops out of the serialized XML.
                ' The setter does no validation and makes no copy, and the same is true of every
                ' setter here.
                Me.expenseAccountField = value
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
        Public Property itemTypeNoHierarchy() As SearchEnumMultiSelectField
            Get
                Return Me.itemTypeNoHierarchyField
            End Get
            Set
                Me.itemTypeNoHierarchyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property liabilityAccount() As SearchMultiSelectField
            Get
                Return Me.liabilityAccountField
            End Get
            Set
                Me.liabilityAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As SearchStringField
            Get
                ' name shares the SearchStringField type with externalIdString but is written as
                ' its own element.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
        Public Property vendor() As SearchMultiSelectField
            Get
                Return Me.vendorField
            End Get
            Set
                Me.vendorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' XmlArrayItem makes this array serialize as a customFieldList wrapper element
                ' whose children are named customField, qualified by the core namespace instead of
                ' this type's namespace. A null array writes no wrapper, and an empty array writes
                ' an empty wrapper. Because IsNullable is false, Nothing entries inside the array
                ' are not written as nil elements.
                Return Me.customFieldListField
            End Get
            Set
                ' The array is stored by reference, so later changes to its entries by the caller
                ' appear here. VB arrays have fixed length, so adding a custom field means
                ' building a larger array and assigning it again.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheetSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' criteria carries the filters and columns carries the result layout. Both are written as
        ''' child elements qualified by the employees namespace from this class's XmlType attribute.
        ''' </summary>
        Private criteriaField As TimeSheetSearch
        
        Private columnsField As TimeSheetSearchRow
        
        ''' <summary>
        ''' savedSearchId and savedSearchScriptId carry XmlAttribute, so they are written as
        ''' attributes on this object's own element instead of as children. For example, setting
        ''' savedSearchId to "42" produces savedSearchId="42" on the element, and leaving it Nothing
        ''' writes no attribute.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' The two identifiers are independent strings. Nothing here stops both, or neither, from
        ''' being set, or from being set together with criteria and columns.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As TimeSheetSearch
            Get
                ' Returns the live TimeSheetSearch, so criteria can still be added to it after it
                ' has been assigned.
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As TimeSheetSearchRow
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
                ' The string is returned unchanged; an empty string still counts as set and would
                ' be written as an empty attribute, unlike Nothing.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheetSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' basic holds criteria on the time sheet itself. Each Join property reuses another
        ''' record's basic criteria class, so the object placed in a join has the same type that
        ''' record uses for its own basic search.
        ''' </summary>
        Private basicField As TimeSheetSearchBasic
        
        ''' <summary>
        ''' The employee join is typed as EmployeeSearchBasic, the same type that TimeBillSearch and
        ''' the custom searches below use for several differently named joins.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' TimeBillSearch below joins back through timeSheetJoin using TimeSheetSearchBasic. The
        ''' basic classes shown in this file hold criteria fields only, with no joins, so this
        ''' two-way link cannot nest the time-sheet side further.
        ''' </summary>
        Private timeBillJoinField As TimeBillSearchBasic
        
        Private timeEntryJoinField As TimeEntrySearchBasic
        
        ''' <summary>
        ''' Unlike customFieldList, this array has no wrapper element; see the XmlElement attribute
        ''' on its property.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As TimeSheetSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeBillJoin() As TimeBillSearchBasic
            Get
                Return Me.timeBillJoinField
            End Get
            Set
                Me.timeBillJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeEntryJoin() As TimeEntrySearchBasic
            Get
                Return Me.timeEntryJoinField
            End Get
            Set
                Me.timeEntryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' XmlElement on an array flattens it. A two-entry array writes two sibling
                ' customSearchJoin elements directly inside this search's element, while a null
                ' array writes none.
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TimeSheetSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Criteria for the time sheet record itself. It is used both as TimeSheetSearch.basic and
        ''' as TimeBillSearch.timeSheetJoin, so any change to its members affects both shapes.
        ''' </summary>
        Private approvalStatusField As SearchMultiSelectField
        
        Private employeeField As SearchMultiSelectField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' id and internalIdNumber are both SearchLongField, but they are written as distinct
        ''' elements; filling one does not fill the other.
        ''' </summary>
        Private idField As SearchLongField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Date-typed criterion; its operators and value fields belong to SearchDateField and are
        ''' not checked here.
        ''' </summary>
        Private timeSheetDateField As SearchDateField
        
        ''' <summary>
        ''' totalHours uses a double-valued criterion, the only one in this file.
        ''' </summary>
        Private totalHoursField As SearchDoubleField
        
        ''' <summary>
        ''' Serialized with the same customFieldList wrapper and core-namespace customField items as
        ''' in PayrollItemSearchBasic.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property approvalStatus() As SearchMultiSelectField
            Get
                Return Me.approvalStatusField
            End Get
            Set
                Me.approvalStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employee() As SearchMultiSelectField
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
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
        Public Property id() As SearchLongField
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
        Public Property timeSheetDate() As SearchDateField
            Get
                Return Me.timeSheetDateField
            End Get
            Set
                Me.timeSheetDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalHours() As SearchDoubleField
            Get
                Return Me.totalHoursField
            End Get
            Set
                Me.totalHoursField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' Returns the caller's array reference; Nothing means no custom-field criteria are
                ' sent.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeEntrySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Same shape as TimeSheetSearchAdvanced, but typed to TimeEntrySearch criteria and
        ''' TimeEntrySearchRow columns, in the same employees namespace.
        ''' </summary>
        Private criteriaField As TimeEntrySearch
        
        Private columnsField As TimeEntrySearchRow
        
        ''' <summary>
        ''' Written as an XML attribute, as in TimeSheetSearchAdvanced; Nothing omits it.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As TimeEntrySearch
            Get
                ' Hands out the stored criteria reference; replacing it needs the setter, while
                ' mutating it needs none.
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As TimeEntrySearchRow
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeBillSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Same shape again, typed to TimeBillSearch criteria and TimeBillSearchRow columns.
        ''' </summary>
        Private criteriaField As TimeBillSearch
        
        Private columnsField As TimeBillSearchRow
        
        ''' <summary>
        ''' Attribute-serialized saved-search identifier; independent of criteria and columns.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As TimeBillSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As TimeBillSearchRow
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeBillSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' TimeBillSearch has the widest join set in this file: basic, eighteen typed join
        ''' properties and the flattened customSearchJoin array. Each join is optional and
        ''' serializes only when assigned.
        ''' </summary>
        Private basicField As TimeBillSearchBasic
        
        ''' <summary>
        ''' Join types are the related records' basic criteria classes, so a criterion built for a
        ''' standalone search of that record can be reused here by reference.
        ''' </summary>
        Private callJoinField As PhoneCallSearchBasic
        
        Private caseJoinField As SupportCaseSearchBasic
        
        Private chargeJoinField As ChargeSearchBasic
        
        Private classJoinField As ClassificationSearchBasic
        
        Private customerJoinField As CustomerSearchBasic
        
        Private departmentJoinField As DepartmentSearchBasic
        
        ''' <summary>
        ''' employeeJoin and userJoin share the EmployeeSearchBasic type but are different elements.
        ''' Assigning one instance to both makes them share state, because setters store the
        ''' reference.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchBasic
        
        Private eventJoinField As CalendarEventSearchBasic
        
        Private itemJoinField As ItemSearchBasic
        
        Private jobJoinField As JobSearchBasic
        
        Private locationJoinField As LocationSearchBasic
        
        Private projectTaskJoinField As ProjectTaskSearchBasic
        
        Private projectTaskAssignmentJoinField As ProjectTaskAssignmentSearchBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchBasic
        
        Private taskJoinField As TaskSearchBasic
        
        ''' <summary>
        ''' Uses TimeSheetSearchBasic from this file, closing the link with
        ''' TimeSheetSearch.timeBillJoin.
        ''' </summary>
        Private timeSheetJoinField As TimeSheetSearchBasic
        
        ''' <summary>
        ''' Second EmployeeSearchBasic join; see employeeJoin for the shared-instance rule.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Private vendorJoinField As VendorSearchBasic
        
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As TimeBillSearchBasic
            Get
                ' Returns the stored basic criteria, which is Nothing until assigned; callers that
                ' add criteria must create and assign it first.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property callJoin() As PhoneCallSearchBasic
            Get
                Return Me.callJoinField
            End Get
            Set
                Me.callJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property caseJoin() As SupportCaseSearchBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property chargeJoin() As ChargeSearchBasic
            Get
                Return Me.chargeJoinField
            End Get
            Set
                Me.chargeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property classJoin() As ClassificationSearchBasic
            Get
                Return Me.classJoinField
            End Get
            Set
                Me.classJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerJoin() As CustomerSearchBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property departmentJoin() As DepartmentSearchBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eventJoin() As CalendarEventSearchBasic
            Get
                Return Me.eventJoinField
            End Get
            Set
                Me.eventJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemJoin() As ItemSearchBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jobJoin() As JobSearchBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationJoin() As LocationSearchBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property projectTaskJoin() As ProjectTaskSearchBasic
            Get
                Return Me.projectTaskJoinField
            End Get
            Set
                Me.projectTaskJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property projectTaskAssignmentJoin() As ProjectTaskAssignmentSearchBasic
            Get
                Return Me.projectTaskAssignmentJoinField
            End Get
            Set
                Me.projectTaskAssignmentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property resourceAllocationJoin() As ResourceAllocationSearchBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taskJoin() As TaskSearchBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeSheetJoin() As TimeSheetSearchBasic
            Get
                Return Me.timeSheetJoinField
            End Get
            Set
                Me.timeSheetJoinField = value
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
        Public Property vendorJoin() As VendorSearchBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Flattened into repeated customSearchJoin elements with no wrapper, as in
                ' TimeSheetSearch.
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2025_2.setup.webservices.netsuite.com")>  _
    Public Class CustomListSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Same SearchAdvanced shape as the time classes, but in the customization namespace and
        ''' typed to CustomListSearch and CustomListSearchRow.
        ''' </summary>
        Private criteriaField As CustomListSearch
        
        Private columnsField As CustomListSearchRow
        
        ''' <summary>
        ''' Attribute-serialized, so it is written on the element itself; Nothing means no saved
        ''' search is named.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CustomListSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CustomListSearchRow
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2025_2.setup.webservices.netsuite.com")>  _
    Public Class CustomListSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' CustomListSearch carries only basic and a single userJoin. It has no customSearchJoin
        ''' array, so custom joins cannot be expressed for this search.
        ''' </summary>
        Private basicField As CustomListSearchBasic
        
        ''' <summary>
        ''' The user join is typed as EmployeeSearchBasic, as in the other searches here.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As CustomListSearchBasic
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CustomListSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' CustomListSearchBasic has no customFieldList and no external-id criteria, unlike
        ''' PayrollItemSearchBasic and TimeSheetSearchBasic. Its members are all single criterion
        ''' objects.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' isInactive and isOrdered use SearchBooleanField, the only boolean criteria in this file.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private isOrderedField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' owner is a multi-select criterion, while ownerJoin in CustomRecordSearch is a full
        ''' EmployeeSearchBasic; they are different kinds of filter.
        ''' </summary>
        Private ownerField As SearchMultiSelectField
        
        ''' <summary>
        ''' scriptId is a string criterion written as its own element; it is not the
        ''' savedSearchScriptId attribute of the SearchAdvanced classes.
        ''' </summary>
        Private scriptIdField As SearchStringField
        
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
        Public Property isOrdered() As SearchBooleanField
            Get
                Return Me.isOrderedField
            End Get
            Set
                Me.isOrderedField = value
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
        Public Property owner() As SearchMultiSelectField
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property scriptId() As SearchStringField
            Get
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2025_2.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Pairs CustomRecordSearch criteria with CustomRecordSearchRow columns, again in the
        ''' customization namespace.
        ''' </summary>
        Private criteriaField As CustomRecordSearch
        
        Private columnsField As CustomRecordSearchRow
        
        ''' <summary>
        ''' Written as an attribute; see TimeSheetSearchAdvanced for the serialized form.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CustomRecordSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CustomRecordSearchRow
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2025_2.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' CustomRecordSearch combines basic criteria with joins to files, messages, notes and two
        ''' employee roles, plus the flattened customSearchJoin array.
        ''' </summary>
        Private basicField As CustomRecordSearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        Private messagesJoinField As MessageSearchBasic
        
        ''' <summary>
        ''' ownerJoin and userJoin are both EmployeeSearchBasic but serialize as separate elements;
        ''' one instance assigned to both is shared.
        ''' </summary>
        Private ownerJoinField As EmployeeSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Note join typed as NoteSearchBasic; optional like every other join, and omitted when
        ''' Nothing.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic
        
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As CustomRecordSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesJoin() As MessageSearchBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ownerJoin() As EmployeeSearchBasic
            Get
                Return Me.ownerJoinField
            End Get
            Set
                Me.ownerJoinField = value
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
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the caller's array; a two-entry array is written as two sibling
                ' customSearchJoin elements with no wrapper.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replacing the array reference replaces all custom joins at once; Nothing removes
                ' them from the XML.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
