' Models search requests for items, locations, classifications, departments, accounts and messages
' as plain classes that XmlSerializer can read and write, plus three criteria groups for bin and
' inventory-number data. A *Search class holds one basic criteria object and a set of join
' criteria objects, each aimed at a related record. A *SearchAdvanced class wraps such a *Search
' as criteria, together with a result-row object as columns and two optional saved-search
' identifiers written as XML attributes. A caller builds the object graph by setting only the
' properties it needs, and the serializer writes one element per non-null property, skipping the
' rest. No member does more than store and return a reference, so nothing here checks that
' criteria fit together, and one criteria instance can sit in several requests at once.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Serializable lets ItemSearch go through runtime serialization as well as XML. The XmlType
    ''' namespace sets the XML namespace of the type, so changing it makes the written XML stop
    ''' matching documents that use the current namespace. DebuggerStepThrough makes the debugger
    ''' step over these accessors, and DesignerCategory("code") keeps design tools from opening the
    ''' class as a visual component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ItemSearch
        Inherits SearchRecord

        ''' <summary>
        ''' The basic criteria filter the items themselves. Each *JoinField below instead holds
        ''' criteria against a related record, is an independent reference, and stays null until a
        ''' caller assigns it.
        ''' </summary>
        Private basicField As ItemSearchBasic

        Private accountingBookRevRecScheduleJoinField As RevRecTemplateSearchBasic

        Private assemblyItemBillOfMaterialsJoinField As AssemblyItemBomSearchBasic

        Private binNumberJoinField As BinSearchBasic

        Private binOnHandJoinField As ItemBinNumberSearchBasic

        ''' <summary>
        ''' correlatedItemJoin, memberItemJoin and parentJoin share the ItemSearchBasic type with
        ''' basic. Only the property name, which becomes the element name, tells the relations
        ''' apart. Assigning an object to the wrong one of these four properties writes it under the
        ''' wrong element, and this class raises no error.
        ''' </summary>
        Private correlatedItemJoinField As ItemSearchBasic

        ''' <summary>
        ''' effectiveRevisionJoin and obsoleteRevisionJoin are both ItemRevisionSearchBasic and,
        ''' like the item joins, differ only by the element name they are written under.
        ''' </summary>
        Private effectiveRevisionJoinField As ItemRevisionSearchBasic

        Private fileJoinField As FileSearchBasic

        Private hierarchyNodeJoinField As MerchandiseHierarchyNodeSearchBasic

        Private inventoryDetailJoinField As InventoryDetailSearchBasic

        ''' <summary>
        ''' inventoryLocationJoin and preferredLocationJoin both hold LocationSearchBasic, and
        ''' preferredVendorJoin and vendorJoin both hold VendorSearchBasic. When renaming, keep each
        ''' pair distinct, because the property name is the element name in the XML.
        ''' </summary>
        Private inventoryLocationJoinField As LocationSearchBasic

        Private inventoryNumberJoinField As InventoryNumberSearchBasic

        ''' <summary>
        ''' This join uses InventoryNumberBinSearchBasic while binOnHandJoin uses
        ''' ItemBinNumberSearchBasic. Both types share the bin, location and two quantity criteria,
        ''' and only the former adds a string inventoryNumber criterion.
        ''' </summary>
        Private inventoryNumberBinOnHandJoinField As InventoryNumberBinSearchBasic

        Private memberItemJoinField As ItemSearchBasic

        Private obsoleteRevisionJoinField As ItemRevisionSearchBasic

        Private parentJoinField As ItemSearchBasic

        Private preferredLocationJoinField As LocationSearchBasic

        Private preferredVendorJoinField As VendorSearchBasic

        Private pricingJoinField As PricingSearchBasic

        Private shopperJoinField As CustomerSearchBasic

        Private transactionJoinField As TransactionSearchBasic

        Private userJoinField As EmployeeSearchBasic

        Private userNotesJoinField As NoteSearchBasic

        Private vendorJoinField As VendorSearchBasic

        ''' <summary>
        ''' Unlike the single-object joins, customSearchJoinField is an array, so several custom
        ''' joins can be sent in one search. A null array and a zero-length array both produce no
        ''' customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin

        ''' <summary>
        ''' Example: a caller that sets only basic and binNumberJoin gets an ItemSearch element
        ''' whose children from this class are exactly basic and binNumberJoin. The other twenty-two
        ''' join properties and customSearchJoin are still null, so the serializer leaves them out.
        ''' </summary>
        Public Property basic() As ItemSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Setters store the reference they are given, with no copy and no null check.
                ' Changing the criteria object after assigning it changes what this search will
                ' serialize, and assigning Nothing removes the element again.
                Me.basicField = value
            End Set
        End Property

        Public Property accountingBookRevRecScheduleJoin() As RevRecTemplateSearchBasic
            Get
                Return Me.accountingBookRevRecScheduleJoinField
            End Get
            Set
                Me.accountingBookRevRecScheduleJoinField = value
            End Set
        End Property

        Public Property assemblyItemBillOfMaterialsJoin() As AssemblyItemBomSearchBasic
            Get
                Return Me.assemblyItemBillOfMaterialsJoinField
            End Get
            Set
                Me.assemblyItemBillOfMaterialsJoinField = value
            End Set
        End Property

        Public Property binNumberJoin() As BinSearchBasic
            Get
                Return Me.binNumberJoinField
            End Get
            Set
                Me.binNumberJoinField = value
            End Set
        End Property

        Public Property binOnHandJoin() As ItemBinNumberSearchBasic
            Get
                Return Me.binOnHandJoinField
            End Get
            Set
                Me.binOnHandJoinField = value
            End Set
        End Property

        ''' <summary>
        ''' Because the element name comes from the property, one ItemSearchBasic object assigned to
        ''' both basic and correlatedItemJoin is written twice, once under each name. The serializer
        ''' does not track shared references.
        ''' </summary>
        Public Property correlatedItemJoin() As ItemSearchBasic
            Get
                Return Me.correlatedItemJoinField
            End Get
            Set
                Me.correlatedItemJoinField = value
            End Set
        End Property

        Public Property effectiveRevisionJoin() As ItemRevisionSearchBasic
            Get
                Return Me.effectiveRevisionJoinField
            End Get
            Set
                Me.effectiveRevisionJoinField = value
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

        Public Property hierarchyNodeJoin() As MerchandiseHierarchyNodeSearchBasic
            Get
                Return Me.hierarchyNodeJoinField
            End Get
            Set
                Me.hierarchyNodeJoinField = value
            End Set
        End Property

        Public Property inventoryDetailJoin() As InventoryDetailSearchBasic
            Get
                Return Me.inventoryDetailJoinField
            End Get
            Set
                Me.inventoryDetailJoinField = value
            End Set
        End Property

        Public Property inventoryLocationJoin() As LocationSearchBasic
            Get
                Return Me.inventoryLocationJoinField
            End Get
            Set
                Me.inventoryLocationJoinField = value
            End Set
        End Property

        Public Property inventoryNumberJoin() As InventoryNumberSearchBasic
            Get
                Return Me.inventoryNumberJoinField
            End Get
            Set
                Me.inventoryNumberJoinField = value
            End Set
        End Property

        Public Property inventoryNumberBinOnHandJoin() As InventoryNumberBinSearchBasic
            Get
                Return Me.inventoryNumberBinOnHandJoinField
            End Get
            Set
                Me.inventoryNumberBinOnHandJoinField = value
            End Set
        End Property

        Public Property memberItemJoin() As ItemSearchBasic
            Get
                Return Me.memberItemJoinField
            End Get
            Set
                Me.memberItemJoinField = value
            End Set
        End Property

        Public Property obsoleteRevisionJoin() As ItemRevisionSearchBasic
            Get
                Return Me.obsoleteRevisionJoinField
            End Get
            Set
                Me.obsoleteRevisionJoinField = value
            End Set
        End Property

        Public Property parentJoin() As ItemSearchBasic
            Get
                Return Me.parentJoinField
            End Get
            Set
                Me.parentJoinField = value
            End Set
        End Property

        Public Property preferredLocationJoin() As LocationSearchBasic
            Get
                Return Me.preferredLocationJoinField
            End Get
            Set
                Me.preferredLocationJoinField = value
            End Set
        End Property

        Public Property preferredVendorJoin() As VendorSearchBasic
            Get
                Return Me.preferredVendorJoinField
            End Get
            Set
                Me.preferredVendorJoinField = value
            End Set
        End Property

        Public Property pricingJoin() As PricingSearchBasic
            Get
                Return Me.pricingJoinField
            End Get
            Set
                Me.pricingJoinField = value
            End Set
        End Property

        Public Property shopperJoin() As CustomerSearchBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                Me.shopperJoinField = value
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

        Public Property vendorJoin() As VendorSearchBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement("customSearchJoin") on an array makes the serializer write each entry as its
        ''' own customSearchJoin element directly inside the search, with no wrapping array element.
        ''' Two entries give two sibling customSearchJoin elements in array order, and reading XML
        ''' back builds the array from every such element found.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' The array reference itself is kept, so the caller's later edits to its entries
                ' show up in this search. An array replaced through ReDim is a new object and must
                ' be assigned here again.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' ItemBinNumberSearchBasic is the criteria type held by ItemSearch.binOnHandJoin. It inherits
    ''' SearchRecordBasic rather than SearchRecord, and its XmlType names the common platform
    ''' namespace, so it is written in a different namespace from the ItemSearch that contains it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ItemBinNumberSearchBasic
        Inherits SearchRecordBasic

        ''' <summary>
        ''' binNumber and location are multi-select criteria, and the two quantity criteria that
        ''' follow are a separate field type. Criteria objects therefore cannot be moved between the
        ''' selection and quantity properties.
        ''' </summary>
        Private binNumberField As SearchMultiSelectField

        Private locationField As SearchMultiSelectField

        Private quantityAvailableField As SearchDoubleField

        Private quantityOnHandField As SearchDoubleField

        ''' <summary>
        ''' Like the other accessors in these criteria classes, binNumber neither checks its value
        ''' nor relates it to location. A filter on a bin and a filter on a location are sent as two
        ''' unrelated elements.
        ''' </summary>
        Public Property binNumber() As SearchMultiSelectField
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
            End Set
        End Property

        Public Property location() As SearchMultiSelectField
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property

        Public Property quantityAvailable() As SearchDoubleField
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property

        Public Property quantityOnHand() As SearchDoubleField
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                Me.quantityOnHandField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' InventoryDetailSearchBasic is the criteria type held by ItemSearch.inventoryDetailJoin. Like
    ''' ItemBinNumberSearchBasic, it inherits SearchRecordBasic and lives in the common platform
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryDetailSearchBasic
        Inherits SearchRecordBasic

        Private binNumberField As SearchMultiSelectField

        ''' <summary>
        ''' externalId and externalIdString are two separate criteria of different types over the
        ''' same identifier name. Both can be set together, each is written as its own element, and
        ''' this class does nothing to keep them consistent.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField

        Private externalIdStringField As SearchStringField

        ''' <summary>
        ''' The same pairing applies here: internalId is a multi-select criterion and
        ''' internalIdNumber a long-valued one, and setting both sends both.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField

        Private internalIdNumberField As SearchLongField

        ''' <summary>
        ''' inventoryNumber here is a SearchMultiSelectField, whereas InventoryNumberBinSearchBasic
        ''' types its inventoryNumber as SearchStringField. Code that copies criteria between the
        ''' two classes cannot reuse the same object for this property.
        ''' </summary>
        Private inventoryNumberField As SearchMultiSelectField

        Private quantityField As SearchDoubleField

        Private statusField As SearchMultiSelectField

        Public Property binNumber() As SearchMultiSelectField
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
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

        Public Property inventoryNumber() As SearchMultiSelectField
            Get
                Return Me.inventoryNumberField
            End Get
            Set
                Me.inventoryNumberField = value
            End Set
        End Property

        Public Property quantity() As SearchDoubleField
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        Public Property status() As SearchMultiSelectField
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' InventoryNumberBinSearchBasic is the criteria type held by
    ''' ItemSearch.inventoryNumberBinOnHandJoin. It shares binNumber, location, quantityAvailable
    ''' and quantityOnHand with ItemBinNumberSearchBasic, but the two types are unrelated, so an
    ''' instance of one cannot be assigned where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberBinSearchBasic
        Inherits SearchRecordBasic

        Private binNumberField As SearchMultiSelectField

        ''' <summary>
        ''' Of the five criteria here, inventoryNumber is the only string criterion. The others are
        ''' multi-select or quantity fields.
        ''' </summary>
        Private inventoryNumberField As SearchStringField

        Private locationField As SearchMultiSelectField

        Private quantityAvailableField As SearchDoubleField

        Private quantityOnHandField As SearchDoubleField

        Public Property binNumber() As SearchMultiSelectField
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
            End Set
        End Property

        Public Property inventoryNumber() As SearchStringField
            Get
                Return Me.inventoryNumberField
            End Get
            Set
                Me.inventoryNumberField = value
            End Set
        End Property

        Public Property location() As SearchMultiSelectField
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property

        Public Property quantityAvailable() As SearchDoubleField
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property

        Public Property quantityOnHand() As SearchDoubleField
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                Me.quantityOnHandField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' LocationSearchAdvanced pairs LocationSearch criteria with a LocationSearchRow for columns.
    ''' ClassificationSearchAdvanced, DepartmentSearchAdvanced, AccountSearchAdvanced and
    ''' MessageSearchAdvanced repeat the same four-member shape, each bound to its own *Search and
    ''' *SearchRow types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class LocationSearchAdvanced
        Inherits SearchRecord

        ''' <summary>
        ''' criteria is a complete LocationSearch, so an advanced search can combine basic, address,
        ''' return-address, user and custom joins exactly as a standalone LocationSearch can.
        ''' </summary>
        Private criteriaField As LocationSearch

        ''' <summary>
        ''' columns is one LocationSearchRow object rather than an array, so it is written as a
        ''' single columns element. When left null, no columns element appears.
        ''' </summary>
        Private columnsField As LocationSearchRow

        ''' <summary>
        ''' Both saved-search identifiers are plain strings with no format check, and neither is
        ''' required by this class.
        ''' </summary>
        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As LocationSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As LocationSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute makes savedSearchId an attribute on the search element instead of a child
        ''' element. Setting it to "42" writes savedSearchId="42", and a null value writes no
        ''' attribute at all.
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
        ''' savedSearchScriptId is a second, independent attribute. Both identifiers can be set
        ''' together, and this class does not choose between them or clear one when the other is
        ''' set.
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
    ''' LocationSearch holds basic criteria, two address joins, a user join and custom joins. It is
    ''' used both as a search on its own and as the criteria of LocationSearchAdvanced, so changes
    ''' to its members affect both uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class LocationSearch
        Inherits SearchRecord

        Private basicField As LocationSearchBasic

        ''' <summary>
        ''' addressJoin and returnAddressJoin share AddressSearchBasic and differ only by element
        ''' name. One object placed in both is written twice, once under each name.
        ''' </summary>
        Private addressJoinField As AddressSearchBasic

        Private returnAddressJoinField As AddressSearchBasic

        Private userJoinField As EmployeeSearchBasic

        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As LocationSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property

        Public Property addressJoin() As AddressSearchBasic
            Get
                Return Me.addressJoinField
            End Get
            Set
                Me.addressJoinField = value
            End Set
        End Property

        Public Property returnAddressJoin() As AddressSearchBasic
            Get
                Return Me.returnAddressJoinField
            End Get
            Set
                Me.returnAddressJoinField = value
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

        ''' <summary>
        ''' As in ItemSearch, the entries appear as sibling customSearchJoin elements in array
        ''' order, with no wrapper.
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
    ''' ClassificationSearchAdvanced has the same shape as LocationSearchAdvanced, bound to
    ''' ClassificationSearch and ClassificationSearchRow. Example: with only savedSearchId set to
    ''' "7", the serializer writes an element carrying that attribute and no criteria or columns
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ClassificationSearchAdvanced
        Inherits SearchRecord

        ''' <summary>
        ''' Holding a ClassificationSearch here means the basic, user-join and custom-join criteria
        ''' all travel inside a single criteria element.
        ''' </summary>
        Private criteriaField As ClassificationSearch

        Private columnsField As ClassificationSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As ClassificationSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As ClassificationSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute, so it sits on the same element as the criteria and columns
        ''' children rather than beside them.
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
    ''' ClassificationSearch holds only basic criteria, a user join and custom joins.
    ''' DepartmentSearch and AccountSearch have the same three members and differ only in the type
    ''' of basic.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ClassificationSearch
        Inherits SearchRecord

        Private basicField As ClassificationSearchBasic

        Private userJoinField As EmployeeSearchBasic

        Private customSearchJoinField() As CustomSearchJoin

        ''' <summary>
        ''' basic is ClassificationSearchBasic, so criteria objects built for departments or
        ''' accounts cannot be assigned here.
        ''' </summary>
        Public Property basic() As ClassificationSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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

        ''' <summary>
        ''' Accepts any number of custom joins, including none. A null array and an empty array
        ''' produce the same XML.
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
    ''' DepartmentSearchAdvanced repeats the advanced shape for departments: criteria as
    ''' DepartmentSearch, columns as DepartmentSearchRow, and two attribute identifiers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class DepartmentSearchAdvanced
        Inherits SearchRecord

        Private criteriaField As DepartmentSearch

        Private columnsField As DepartmentSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As DepartmentSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As DepartmentSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' Null leaves the attribute out, so a search built from criteria alone carries no
        ''' saved-search reference.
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
    ''' DepartmentSearch mirrors ClassificationSearch member for member. Only the basic type,
    ''' DepartmentSearchBasic, sets it apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class DepartmentSearch
        Inherits SearchRecord

        Private basicField As DepartmentSearchBasic

        Private userJoinField As EmployeeSearchBasic

        Private customSearchJoinField() As CustomSearchJoin

        ''' <summary>
        ''' As elsewhere, the setter keeps the caller's DepartmentSearchBasic reference, so edits
        ''' made to it later still reach this search.
        ''' </summary>
        Public Property basic() As DepartmentSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
    ''' AccountSearchAdvanced repeats the advanced shape for accounts, binding AccountSearch
    ''' criteria to AccountSearchRow columns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class AccountSearchAdvanced
        Inherits SearchRecord

        Private criteriaField As AccountSearch

        Private columnsField As AccountSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As AccountSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As AccountSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property

        ''' <summary>
        ''' Same attribute mapping as the other advanced searches: a non-null string becomes
        ''' savedSearchId on the element, and null is omitted.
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
    ''' AccountSearch has the same three-member layout as DepartmentSearch and ClassificationSearch,
    ''' with AccountSearchBasic as its basic criteria type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class AccountSearch
        Inherits SearchRecord

        Private basicField As AccountSearchBasic

        Private userJoinField As EmployeeSearchBasic

        Private customSearchJoinField() As CustomSearchJoin

        Public Property basic() As AccountSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
    ''' MessageSearchAdvanced uses the communication namespace rather than the accounting one. Its
    ''' criteria, columns and identifiers are written in that namespace while keeping the same
    ''' advanced shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2025_2.general.webservices.netsuite.com")>  _
    Public Class MessageSearchAdvanced
        Inherits SearchRecord

        Private criteriaField As MessageSearch

        Private columnsField As MessageSearchRow

        Private savedSearchIdField As String

        Private savedSearchScriptIdField As String

        Public Property criteria() As MessageSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property

        Public Property columns() As MessageSearchRow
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
    ''' MessageSearch holds basic criteria and fifteen joins but no customSearchJoin property.
    ''' Custom joins therefore cannot be attached to a message search through this class, unlike
    ''' every other *Search here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2025_2.general.webservices.netsuite.com")>  _
    Public Class MessageSearch
        Inherits SearchRecord

        Private basicField As MessageSearchBasic

        Private attachmentsJoinField As FileSearchBasic

        ''' <summary>
        ''' authorJoin, entityJoin and recipientJoin are all EntitySearchBasic, and employeeJoin and
        ''' userJoin are both EmployeeSearchBasic. Within each group, only the element name
        ''' distinguishes the relation being filtered.
        ''' </summary>
        Private authorJoinField As EntitySearchBasic

        Private campaignJoinField As CampaignSearchBasic

        ''' <summary>
        ''' caseJoin holds SupportCaseSearchBasic, so the element name and the criteria type differ
        ''' here. Renaming the property changes the element name without touching the type.
        ''' </summary>
        Private caseJoinField As SupportCaseSearchBasic

        Private contactJoinField As ContactSearchBasic

        Private customerJoinField As CustomerSearchBasic

        Private employeeJoinField As EmployeeSearchBasic

        Private entityJoinField As EntitySearchBasic

        Private opportunityJoinField As OpportunitySearchBasic

        ''' <summary>
        ''' originatingLeadJoin and opportunityJoin are separate elements with separate criteria
        ''' types. Filling both adds two independent join elements to the request.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchBasic

        Private partnerJoinField As PartnerSearchBasic

        Private recipientJoinField As EntitySearchBasic

        Private transactionJoinField As TransactionSearchBasic

        Private userJoinField As EmployeeSearchBasic

        Private vendorJoinField As VendorSearchBasic

        ''' <summary>
        ''' basic is MessageSearchBasic and filters the messages themselves, as opposed to the
        ''' joins, which filter related records.
        ''' </summary>
        Public Property basic() As MessageSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property

        Public Property attachmentsJoin() As FileSearchBasic
            Get
                Return Me.attachmentsJoinField
            End Get
            Set
                Me.attachmentsJoinField = value
            End Set
        End Property

        Public Property authorJoin() As EntitySearchBasic
            Get
                Return Me.authorJoinField
            End Get
            Set
                Me.authorJoinField = value
            End Set
        End Property

        Public Property campaignJoin() As CampaignSearchBasic
            Get
                Return Me.campaignJoinField
            End Get
            Set
                Me.campaignJoinField = value
            End Set
        End Property

        Public Property caseJoin() As SupportCaseSearchBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property

        Public Property contactJoin() As ContactSearchBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = value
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

        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property

        Public Property entityJoin() As EntitySearchBasic
            Get
                Return Me.entityJoinField
            End Get
            Set
                Me.entityJoinField = value
            End Set
        End Property

        Public Property opportunityJoin() As OpportunitySearchBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = value
            End Set
        End Property

        Public Property originatingLeadJoin() As OriginatingLeadSearchBasic
            Get
                Return Me.originatingLeadJoinField
            End Get
            Set
                Me.originatingLeadJoinField = value
            End Set
        End Property

        Public Property partnerJoin() As PartnerSearchBasic
            Get
                Return Me.partnerJoinField
            End Get
            Set
                Me.partnerJoinField = value
            End Set
        End Property

        Public Property recipientJoin() As EntitySearchBasic
            Get
                Return Me.recipientJoinField
            End Get
            Set
                Me.recipientJoinField = value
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

        ''' <summary>
        ''' vendorJoin is the last join declared. Moving properties can change the element order the
        ''' serializer produces, so keep the declared order when editing.
        ''' </summary>
        Public Property vendorJoin() As VendorSearchBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property
    End Class

End Namespace
