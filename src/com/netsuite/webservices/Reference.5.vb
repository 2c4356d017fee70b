' Defines the XML shapes a caller fills in to request searches over merchandise hierarchy nodes,
' payment options, payment instruments, bill-of-materials revisions, bills of materials and tax
' types. Each *SearchAdvanced class pairs a criteria object with a columns object and two
' attribute strings that name a saved search. Each criteria class holds a basic filter set plus
' join filter sets, and every one of those is a *SearchBasic class whose members are individual
' field filters. Data moves one way: the caller builds the object tree, and XmlSerializer walks it
' from the Advanced object down through criteria, basic and joins to write the request. No member
' here runs logic, so nothing is validated and the order in which properties are assigned does not
' matter.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' XmlType places this class in the lists namespace, while every *SearchBasic class below uses
    ''' the common platform namespace. The serialized element therefore mixes the two namespaces.
    ''' Changing either URI changes the qualified names written, and the output would no longer
    ''' match what the receiving schema declares. DebuggerStepThrough only makes the debugger step
    ''' over these accessors, and DesignerCategory only affects how the designer opens the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class MerchandiseHierarchyNodeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' The filter side of the request. When it is Nothing, XmlSerializer writes no criteria
        ''' element at all, because null reference members are omitted by default.
        ''' </summary>
        Private criteriaField As MerchandiseHierarchyNodeSearch
        
        ''' <summary>
        ''' The result-column side, kept apart from criteria so filters and returned columns are set
        ''' independently. Leaving it Nothing omits the columns element entirely.
        ''' </summary>
        Private columnsField As MerchandiseHierarchyNodeSearchRow
        
        ''' <summary>
        ''' XmlAttribute on its property writes this as an attribute of the search element rather
        ''' than as a child element. A Nothing value leaves the attribute out.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' A second attribute that also identifies a saved search. Both this and savedSearchId may
        ''' be set at once, because no check here chooses between them.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As MerchandiseHierarchyNodeSearch
            Get
                ' Returns the stored reference itself rather than a copy, so edits made to the
                ' returned criteria object change this search before it is serialized.
                Return Me.criteriaField
            End Get
            Set
                ' The assignment is stored unchecked. Assigning Nothing clears the criteria, and
                ' nothing stops the same criteria instance from being shared by two searches.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As MerchandiseHierarchyNodeSearchRow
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
                ' Read by XmlSerializer when it writes the attribute and set by it when it reads
                ' one. Both accessors must stay public for the attribute to round-trip.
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
                ' Example: with savedSearchScriptId set to any non-empty string and criteria and
                ' columns both Nothing, the serialized element carries only this attribute and no
                ' child elements.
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
    Public Class MerchandiseHierarchyNodeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' The node's own field filters. Setting only basic.name and leaving every other member
        ''' Nothing produces a criteria element that contains just basic, which in turn contains
        ''' just name.
        ''' </summary>
        Private basicField As MerchandiseHierarchyNodeSearchBasic
        
        ''' <summary>
        ''' This field uses the same Basic type as basic, so the parent node is filtered with
        ''' exactly the same set of fields. Only the element name, taken from the property name
        ''' parentNodeJoin, tells the two apart in the output.
        ''' </summary>
        Private parentNodeJoinField As MerchandiseHierarchyNodeSearchBasic
        
        ''' <summary>
        ''' An array of extra joins. It is Nothing until assigned, and it is never created here, so
        ''' callers must build and assign the whole array.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As MerchandiseHierarchyNodeSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parentNodeJoin() As MerchandiseHierarchyNodeSearchBasic
            Get
                Return Me.parentNodeJoinField
            End Get
            Set
                Me.parentNodeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' The getter hands out the live array, so replacing an element in it changes this
                ' search. XmlElement("customSearchJoin") writes each entry as a separate sibling
                ' customSearchJoin element with no wrapper. Both a Nothing array and an empty
                ' array write no elements.
                Return Me.customSearchJoinField
            End Get
            Set
                ' The caller's array is stored without copying. Resizing it later needs a new
                ' assignment, because VB ReDim creates a new array that this field would not see.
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
    Public Class MerchandiseHierarchyNodeSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' A string filter on the description. Like every member of this class, it serializes as a
        ''' child element named after its property and is omitted when Nothing.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' External id as a multi-select filter. externalIdString below covers the same id with a
        ''' string filter, and the two are independent, so setting both sends both.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Hierarchy level and the version below are both multi-select filters, each stored
        ''' separately. Filtering on one does not require the other.
        ''' </summary>
        Private hierarchyLevelField As SearchMultiSelectField
        
        Private hierarchyVersionField As SearchMultiSelectField
        
        ''' <summary>
        ''' Internal id as a multi-select value, while internalIdNumber holds a SearchLongField for
        ''' matching the id as a number. The two are independent members.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Matches the parent as a multi-select value in the node's own filters. By contrast,
        ''' MerchandiseHierarchyNodeSearch.parentNodeJoin applies a whole
        ''' MerchandiseHierarchyNodeSearchBasic to the parent.
        ''' </summary>
        Private parentNodeField As SearchMultiSelectField
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                ' Every accessor in this class only reads or writes its backing field. Adding
                ' logic here would also run during deserialization, because XmlSerializer sets
                ' values through these setters.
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
        Public Property hierarchyLevel() As SearchMultiSelectField
            Get
                Return Me.hierarchyLevelField
            End Get
            Set
                Me.hierarchyLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hierarchyVersion() As SearchMultiSelectField
            Get
                Return Me.hierarchyVersionField
            End Get
            Set
                Me.hierarchyVersionField = value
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
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parentNode() As SearchMultiSelectField
            Get
                Return Me.parentNodeField
            End Get
            Set
                ' The last member in declaration order. XmlSerializer writes elements in the order
                ' properties are declared, so reordering members changes the element order in the
                ' output.
                Me.parentNodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class PaymentOptionSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Has the same shape as MerchandiseHierarchyNodeSearchAdvanced but is typed to payment
        ''' options. The criteria and columns types must stay a matching pair, or the request would
        ''' mix two record kinds.
        ''' </summary>
        Private criteriaField As PaymentOptionSearch
        
        ''' <summary>
        ''' Column selection for payment options. Nothing omits the element, exactly as in the other
        ''' Advanced classes.
        ''' </summary>
        Private columnsField As PaymentOptionSearchRow
        
        ''' <summary>
        ''' Serialized as an attribute. A Nothing value leaves the attribute out, so no empty
        ''' attribute is written.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As PaymentOptionSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Stores the reference as given, so the caller keeps sharing the same
                ' PaymentOptionSearch object after the assignment.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As PaymentOptionSearchRow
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
    Public Class PaymentOptionSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' The payment option's own filters. This criteria class has no customSearchJoin array, so
        ''' no custom joins can be expressed for it.
        ''' </summary>
        Private basicField As PaymentOptionSearchBasic
        
        ''' <summary>
        ''' The only join here is to transactions. It reuses TransactionSearchBasic, so transaction
        ''' filters have the same element structure wherever they appear as a join.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        '''<remarks/>
        Public Property basic() As PaymentOptionSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                ' The value is stored directly. Clearing it with Nothing drops the transactionJoin
                ' element from the output.
                Me.transactionJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PaymentOptionSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Internal id as a multi-select value. Payment options have just three filter members, and
        ''' this is the first one written.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' The numeric form of the internal id, held as a SearchLongField and set independently of
        ''' internalId.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' A SearchEnumMultiSelectField, so the filter matches against a set of enumerated values
        ''' rather than record references. PaymentInstrumentSearchBasic has a member of the same
        ''' name and type.
        ''' </summary>
        Private paymentInstrumentTypeField As SearchEnumMultiSelectField
        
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
        Public Property paymentInstrumentType() As SearchEnumMultiSelectField
            Get
                Return Me.paymentInstrumentTypeField
            End Get
            Set
                ' A plain store. Because each setter only assigns its field, any combination of
                ' these three filters may be set or left Nothing.
                Me.paymentInstrumentTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class PaymentInstrumentSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for payment instruments. It is paired with PaymentInstrumentSearchRow for
        ''' columns, following the same four-member pattern as the other Advanced classes.
        ''' </summary>
        Private criteriaField As PaymentInstrumentSearch
        
        Private columnsField As PaymentInstrumentSearchRow
        
        ''' <summary>
        ''' The saved-search id, written as an attribute and omitted when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' The saved-search script id, another attribute. No rule here makes it exclusive of
        ''' savedSearchId.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As PaymentInstrumentSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As PaymentInstrumentSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Any assigned row object is kept by reference, and assigning Nothing simply
                ' removes the columns element.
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
    Public Class PaymentInstrumentSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' The instrument's own filters. This criteria class, like PaymentOptionSearch, has no
        ''' customSearchJoin member.
        ''' </summary>
        Private basicField As PaymentInstrumentSearchBasic
        
        ''' <summary>
        ''' A join to customers typed as CustomerSearchBasic, so a whole customer filter set can be
        ''' applied. The basic class's customer member matches customers only as a multi-select
        ''' value.
        ''' </summary>
        Private customerJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' A transaction join of the same type used by PaymentOptionSearch, BomRevisionSearch and
        ''' BomSearch.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        '''<remarks/>
        Public Property basic() As PaymentInstrumentSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                ' Assigning Nothing leaves the join out of the request. The getter and setter do
                ' nothing beyond reading and writing the field.
                Me.transactionJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PaymentInstrumentSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Customer as a multi-select value inside the instrument's own filters, which is distinct
        ''' from customerJoin on PaymentInstrumentSearch.
        ''' </summary>
        Private customerField As SearchMultiSelectField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' A boolean filter held as a SearchBooleanField object rather than a Boolean. Leaving it
        ''' Nothing omits the filter entirely instead of sending False.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' The same enum multi-select type and name as in PaymentOptionSearchBasic, so one filter
        ''' value object can be built the same way for either class.
        ''' </summary>
        Private paymentInstrumentTypeField As SearchEnumMultiSelectField
        
        ''' <summary>
        ''' A second boolean filter. Like isInactive, it is a reference, so Nothing and an explicit
        ''' false filter serialize differently.
        ''' </summary>
        Private preserveOnFileField As SearchBooleanField
        
        '''<remarks/>
        Public Property customer() As SearchMultiSelectField
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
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
        Public Property paymentInstrumentType() As SearchEnumMultiSelectField
            Get
                Return Me.paymentInstrumentTypeField
            End Get
            Set
                Me.paymentInstrumentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property preserveOnFile() As SearchBooleanField
            Get
                Return Me.preserveOnFileField
            End Get
            Set
                ' This is the final setter of this class. No member depends on another, so each
                ' setter can be called in any order.
                Me.preserveOnFileField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class BomRevisionSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for bill-of-materials revisions, paired with BomRevisionSearchRow for columns.
        ''' </summary>
        Private criteriaField As BomRevisionSearch
        
        Private columnsField As BomRevisionSearchRow
        
        ''' <summary>
        ''' Written as an attribute on the search element and skipped when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' The second saved-search attribute. It is independent of savedSearchId, and no precedence
        ''' is applied here.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As BomRevisionSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As BomRevisionSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Stores the columns reference unchecked, like every setter in the file.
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
    Public Class BomRevisionSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' The revision's own filters, held as a BomRevisionSearchBasic.
        ''' </summary>
        Private basicField As BomRevisionSearchBasic
        
        ''' <summary>
        ''' Joins to the owning bill of materials through BomSearchBasic, and BomSearch.revisionJoin
        ''' points back through BomRevisionSearchBasic. Both joins are Basic classes with no join
        ''' members of their own, so the nesting stops at one level and serialization cannot loop.
        ''' </summary>
        Private billOfMaterialsJoinField As BomSearchBasic
        
        ''' <summary>
        ''' A join to revision components, typed as BomRevisionComponentSearchBasic.
        ''' </summary>
        Private componentJoinField As BomRevisionComponentSearchBasic
        
        ''' <summary>
        ''' The transaction join, of the same type that the other criteria classes in this file use.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        ''' <summary>
        ''' Custom joins, written as repeated customSearchJoin elements. This field is Nothing until
        ''' a caller assigns an array.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As BomRevisionSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billOfMaterialsJoin() As BomSearchBasic
            Get
                Return Me.billOfMaterialsJoinField
            End Get
            Set
                Me.billOfMaterialsJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentJoin() As BomRevisionComponentSearchBasic
            Get
                Return Me.componentJoinField
            End Get
            Set
                Me.componentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the live array, so changes made through the returned reference are
                ' serialized.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class BomRevisionSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Bill of materials as a multi-select value inside the revision's own filters, which is
        ''' separate from the fuller billOfMaterialsJoin on BomRevisionSearch.
        ''' </summary>
        Private billOfMaterialsField As SearchMultiSelectField
        
        ''' <summary>
        ''' A date filter held as a SearchDateField. It is omitted when Nothing.
        ''' </summary>
        Private createdDateField As SearchDateField
        
        ''' <summary>
        ''' Stored separately from effectiveStartDate, and nothing here checks that an end filter
        ''' falls after a start filter. Each is sent exactly as built.
        ''' </summary>
        Private effectiveEndDateField As SearchDateField
        
        Private effectiveStartDateField As SearchDateField
        
        ''' <summary>
        ''' The multi-select form of the external id. externalIdString holds the string form, and
        ''' both may be present.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' The numeric internal-id filter, held as a SearchLongField alongside the multi-select
        ''' internalId.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' A boolean filter object. A Nothing value sends no filter rather than a false one.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' String filters on memo and on name, each optional.
        ''' </summary>
        Private memoField As SearchStringField
        
        Private nameField As SearchStringField
        
        '''<remarks/>
        Public Property billOfMaterials() As SearchMultiSelectField
            Get
                Return Me.billOfMaterialsField
            End Get
            Set
                Me.billOfMaterialsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdDate() As SearchDateField
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property effectiveEndDate() As SearchDateField
            Get
                Return Me.effectiveEndDateField
            End Get
            Set
                Me.effectiveEndDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property effectiveStartDate() As SearchDateField
            Get
                Return Me.effectiveStartDateField
            End Get
            Set
                Me.effectiveStartDateField = value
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
        Public Property memo() As SearchStringField
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                ' This is the last setter of this class. Elements are written in member order,
                ' ending with name.
                Me.nameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class BomSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Each availableForAll* flag is a SearchBooleanField, while the matching restrictTo*
        ''' members are multi-select filters. The flags and the restrictions are separate members,
        ''' and nothing here ties one to the other.
        ''' </summary>
        Private availableForAllAssembliesField As SearchBooleanField
        
        Private availableForAllLocationsField As SearchBooleanField
        
        ''' <summary>
        ''' A date filter. It has the same type as createdDate in BomRevisionSearchBasic, so a
        ''' single filter object could be assigned to both.
        ''' </summary>
        Private createdDateField As SearchDateField
        
        ''' <summary>
        ''' External id as a multi-select value. The string form follows in externalIdString.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' A boolean filter that is independent of the multi-select subsidiary member below.
        ''' </summary>
        Private includeChildrenField As SearchBooleanField
        
        ''' <summary>
        ''' Internal id, multi-select. The numeric form is internalIdNumber.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' A boolean filter that is omitted when Nothing.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' A multi-select filter. It is a distinct member from restrictToAssemblies and from
        ''' usedOnAssembly, and the three are set independently.
        ''' </summary>
        Private legacyBomForAssemblyField As SearchMultiSelectField
        
        Private memoField As SearchStringField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Restriction filters for assemblies and for locations, each a multi-select value object.
        ''' </summary>
        Private restrictToAssembliesField As SearchMultiSelectField
        
        Private restrictToLocationsField As SearchMultiSelectField
        
        ''' <summary>
        ''' A multi-select filter on subsidiary.
        ''' </summary>
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Two more independent boolean filters, useComponentYield and usedOnAssembly.
        ''' </summary>
        Private useComponentYieldField As SearchBooleanField
        
        Private usedOnAssemblyField As SearchBooleanField
        
        '''<remarks/>
        Public Property availableForAllAssemblies() As SearchBooleanField
            Get
                Return Me.availableForAllAssembliesField
            End Get
            Set
                Me.availableForAllAssembliesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property availableForAllLocations() As SearchBooleanField
            Get
                Return Me.availableForAllLocationsField
            End Get
            Set
                Me.availableForAllLocationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdDate() As SearchDateField
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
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
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property legacyBomForAssembly() As SearchMultiSelectField
            Get
                Return Me.legacyBomForAssemblyField
            End Get
            Set
                Me.legacyBomForAssemblyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As SearchStringField
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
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
        Public Property restrictToAssemblies() As SearchMultiSelectField
            Get
                Return Me.restrictToAssembliesField
            End Get
            Set
                Me.restrictToAssembliesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property restrictToLocations() As SearchMultiSelectField
            Get
                Return Me.restrictToLocationsField
            End Get
            Set
                Me.restrictToLocationsField = value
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
        Public Property useComponentYield() As SearchBooleanField
            Get
                Return Me.useComponentYieldField
            End Get
            Set
                Me.useComponentYieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usedOnAssembly() As SearchBooleanField
            Get
                Return Me.usedOnAssemblyField
            End Get
            Set
                ' This is the last accessor of BomSearchBasic. Every one of its 17 members is
                ' optional, so an empty instance serializes as an element with no children.
                Me.usedOnAssemblyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class BomSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for bills of materials, paired with BomSearchRow for columns.
        ''' </summary>
        Private criteriaField As BomSearch
        
        Private columnsField As BomSearchRow
        
        ''' <summary>
        ''' Serialized as an attribute and left out when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' The script-id attribute for a saved search.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As BomSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As BomSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' The columns reference is kept as given.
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
    Public Class BomSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' The bill's own filters, typed as BomSearchBasic. This is the same type that
        ''' BomRevisionSearch uses for its billOfMaterialsJoin.
        ''' </summary>
        Private basicField As BomSearchBasic
        
        ''' <summary>
        ''' A join typed as AssemblyItemBomSearchBasic, which appears in this file only as this
        ''' join.
        ''' </summary>
        Private assemblyItemJoinField As AssemblyItemBomSearchBasic
        
        ''' <summary>
        ''' A join to revisions through BomRevisionSearchBasic. Together with the reverse join on
        ''' BomRevisionSearch, it lets either record kind be filtered by fields of the other.
        ''' </summary>
        Private revisionJoinField As BomRevisionSearchBasic
        
        ''' <summary>
        ''' A transaction join of the shared TransactionSearchBasic type.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        ''' <summary>
        ''' Custom joins, written as one customSearchJoin element per array entry.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As BomSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property assemblyItemJoin() As AssemblyItemBomSearchBasic
            Get
                Return Me.assemblyItemJoinField
            End Get
            Set
                Me.assemblyItemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property revisionJoin() As BomRevisionSearchBasic
            Get
                Return Me.revisionJoinField
            End Get
            Set
                Me.revisionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the caller's array without copying it.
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
    Public Class AssemblyItemBomSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Assembly and bill of materials are both multi-select filters within this join.
        ''' </summary>
        Private assemblyField As SearchMultiSelectField
        
        Private billOfMaterialsField As SearchMultiSelectField
        
        ''' <summary>
        ''' The backing field for the [default] property. It is a boolean filter object, omitted
        ''' when Nothing.
        ''' </summary>
        Private defaultField As SearchBooleanField
        
        ''' <summary>
        ''' A multi-select filter on locations.
        ''' </summary>
        Private locationsField As SearchMultiSelectField
        
        '''<remarks/>
        Public Property assembly() As SearchMultiSelectField
            Get
                Return Me.assemblyField
            End Get
            Set
                Me.assemblyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billOfMaterials() As SearchMultiSelectField
            Get
                Return Me.billOfMaterialsField
            End Get
            Set
                Me.billOfMaterialsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [default]() As SearchBooleanField
            Get
                ' The property is declared as [default] because Default is a reserved word in VB.
                ' The brackets are not part of the name, so XmlSerializer still writes the element
                ' as default.
                Return Me.defaultField
            End Get
            Set
                Me.defaultField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locations() As SearchMultiSelectField
            Get
                Return Me.locationsField
            End Get
            Set
                ' This is the last accessor of this join class. It has four members, all optional.
                Me.locationsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class TaxTypeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for tax types, paired with TaxTypeSearchRow for columns.
        ''' </summary>
        Private criteriaField As TaxTypeSearch
        
        Private columnsField As TaxTypeSearchRow
        
        ''' <summary>
        ''' The saved-search id, written as an attribute.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' The saved-search script id, also an attribute, and independent of the id.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As TaxTypeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As TaxTypeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' A plain store, with Nothing omitting the columns element.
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
    Public Class TaxTypeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' The tax type's own filters, held as a TaxTypeSearchBasic.
        ''' </summary>
        Private basicField As TaxTypeSearchBasic
        
        ''' <summary>
        ''' The element is named userJoin after the property, but its content has the
        ''' EmployeeSearchBasic shape. XmlSerializer takes the element name from the property and
        ''' the children from the type.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Custom joins. This field stays Nothing unless an array is assigned.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As TaxTypeSearchBasic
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the live array. A Nothing or empty array writes no customSearchJoin
                ' elements.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the array reference unchecked. Each class in this file relies on its
                ' implicit public parameterless constructor, which XmlSerializer needs in order to
                ' read responses back into these types.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
