' Plain data classes that XmlSerializer maps to and from XML for search rows. Each class derives
' from SearchRow and holds one basic object with the row's own columns, zero or more optional join
' objects, and in most classes an array of custom join entries. The names of the public properties
' become the XML element names. No class here has logic: every getter returns the stored reference
' and every setter replaces it, so the only shared state is the object graph that a caller or the
' serializer builds. A property left as Nothing writes no element, and an element missing from the
' input leaves its property Nothing, so check each part before reading it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' This attribute block is the same on every class in this file except for the XmlType
    ''' namespace. Serializable allows runtime serialization of the object graph.
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory code
    ''' keeps designers from treating the class as a component. XmlType puts the class's schema type
    ''' name in the given namespace, so editing that namespace string changes the qualified type
    ''' name the serializer reads and writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class GiftCertificateSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Holds the row's own columns. XmlSerializer ignores private fields and takes the element
        ''' name from the public property basic, so renaming this field does not change the XML, but
        ''' renaming the property does. Serializable-based formatters do record private field names,
        ''' so a rename can still matter there.
        ''' </summary>
        Private basicField As GiftCertificateSearchRowBasic
        
        ''' <summary>
        ''' Typed EmployeeSearchRowBasic, as is userJoin in every class in this file except
        ''' BudgetSearchRow, so one piece of handling code for that part fits all of them.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' A flat array. The XmlElement attribute on its property writes each entry as its own
        ''' sibling customSearchJoin element with no wrapping element, and both Nothing and an empty
        ''' array write no elements at all.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As GiftCertificateSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Accepts Nothing, which drops the basic element from the next serialization. No
                ' check ties the value to anything beyond its declared type.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the stored array itself, not a copy, so changing its entries through the
                ' result changes this row's contents.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the caller's array reference as given, so later changes the caller makes
                ' to that same array show up in this row too.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class BinSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Same shape as GiftCertificateSearchRow but with its own basic type. BinSearchRowBasic is
        ''' also the type of ItemSearchRow.binNumberJoin, so any change to that type reaches both
        ''' places.
        ''' </summary>
        Private basicField As BinSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As BinSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Plain assignment with no validation. Setting a part after serialization has no
                ' effect on XML that was already written.
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ItemSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The widest row in this file: besides basic it carries twenty-three named join properties
        ''' and the custom join array, each optional and independent of the others. XmlSerializer
        ''' needs a public parameterless constructor, which this class gets implicitly, so adding
        ''' only a constructor with parameters would stop it from being deserialized.
        ''' </summary>
        Private basicField As ItemSearchRowBasic
        
        ''' <summary>
        ''' The element name accountingBookRevRecScheduleJoin comes from the property, while the
        ''' content type is RevRecTemplateSearchRowBasic. The two names do not match, so find the
        ''' content type from this declaration, not from the element name.
        ''' </summary>
        Private accountingBookRevRecScheduleJoinField As RevRecTemplateSearchRowBasic
        
        Private assemblyItemBillOfMaterialsJoinField As AssemblyItemBomSearchRowBasic
        
        ''' <summary>
        ''' Reuses BinSearchRowBasic, the basic type of BinSearchRow earlier in this file.
        ''' </summary>
        Private binNumberJoinField As BinSearchRowBasic
        
        ''' <summary>
        ''' A different type from inventoryNumberBinOnHandJoin (ItemBinNumberSearchRowBasic against
        ''' InventoryNumberBinSearchRowBasic), even though both names end in BinOnHandJoin. Do not
        ''' swap them.
        ''' </summary>
        Private binOnHandJoinField As ItemBinNumberSearchRowBasic
        
        ''' <summary>
        ''' One of three join properties typed ItemSearchRowBasic, with memberItemJoin and
        ''' parentJoin, and the same type as basic itself. In XML these differ only by element name,
        ''' so code that reads them must go by property, not by type.
        ''' </summary>
        Private correlatedItemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' Shares ItemRevisionSearchRowBasic with obsoleteRevisionJoin. Only the element name
        ''' separates the two, and either may be set without the other.
        ''' </summary>
        Private effectiveRevisionJoinField As ItemRevisionSearchRowBasic
        
        ''' <summary>
        ''' FileSearchRowBasic is also the type of fileJoin on CampaignSearchRow and
        ''' FolderSearchRow.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic
        
        Private hierarchyNodeJoinField As MerchandiseHierarchyNodeSearchRowBasic
        
        Private inventoryDetailJoinField As InventoryDetailSearchRowBasic
        
        ''' <summary>
        ''' Shares LocationSearchRowBasic with preferredLocationJoin below and with
        ''' LocationSearchRow.basic.
        ''' </summary>
        Private inventoryLocationJoinField As LocationSearchRowBasic
        
        Private inventoryNumberJoinField As InventoryNumberSearchRowBasic
        
        Private inventoryNumberBinOnHandJoinField As InventoryNumberBinSearchRowBasic
        
        Private memberItemJoinField As ItemSearchRowBasic
        
        Private obsoleteRevisionJoinField As ItemRevisionSearchRowBasic
        
        Private parentJoinField As ItemSearchRowBasic
        
        Private preferredLocationJoinField As LocationSearchRowBasic
        
        ''' <summary>
        ''' Shares VendorSearchRowBasic with vendorJoin. The two are separate elements and separate
        ''' objects unless a caller assigns the same instance to both.
        ''' </summary>
        Private preferredVendorJoinField As VendorSearchRowBasic
        
        Private pricingJoinField As PricingSearchRowBasic
        
        ''' <summary>
        ''' Typed CustomerSearchRowBasic, matching shopperJoin on SiteCategorySearchRow.
        ''' </summary>
        Private shopperJoinField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' TransactionSearchRowBasic also appears as CampaignSearchRow.transactionJoin.
        ''' </summary>
        Private transactionJoinField As TransactionSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' NoteSearchRowBasic also appears as CampaignSearchRow.userNotesJoin.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private vendorJoinField As VendorSearchRowBasic
        
        ''' <summary>
        ''' Declared last, so its entries are written after every named join. XmlSerializer writes
        ''' base class members first and then this class's properties in declaration order, so
        ''' reordering properties here changes the element order in the output.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ItemSearchRowBasic
            Get
                ' Like every accessor in this class, returns the stored reference unchanged.
                ' Nothing is created lazily, so a row built in code has Nothing here until it is
                ' assigned.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountingBookRevRecScheduleJoin() As RevRecTemplateSearchRowBasic
            Get
                Return Me.accountingBookRevRecScheduleJoinField
            End Get
            Set
                ' Replacing one join part does not touch any other part. No property here keeps
                ' two joins consistent with each other.
                Me.accountingBookRevRecScheduleJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property assemblyItemBillOfMaterialsJoin() As AssemblyItemBomSearchRowBasic
            Get
                Return Me.assemblyItemBillOfMaterialsJoinField
            End Get
            Set
                Me.assemblyItemBillOfMaterialsJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property binNumberJoin() As BinSearchRowBasic
            Get
                Return Me.binNumberJoinField
            End Get
            Set
                Me.binNumberJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property binOnHandJoin() As ItemBinNumberSearchRowBasic
            Get
                Return Me.binOnHandJoinField
            End Get
            Set
                Me.binOnHandJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property correlatedItemJoin() As ItemSearchRowBasic
            Get
                Return Me.correlatedItemJoinField
            End Get
            Set
                Me.correlatedItemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property effectiveRevisionJoin() As ItemRevisionSearchRowBasic
            Get
                Return Me.effectiveRevisionJoinField
            End Get
            Set
                Me.effectiveRevisionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hierarchyNodeJoin() As MerchandiseHierarchyNodeSearchRowBasic
            Get
                Return Me.hierarchyNodeJoinField
            End Get
            Set
                Me.hierarchyNodeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryDetailJoin() As InventoryDetailSearchRowBasic
            Get
                Return Me.inventoryDetailJoinField
            End Get
            Set
                Me.inventoryDetailJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryLocationJoin() As LocationSearchRowBasic
            Get
                Return Me.inventoryLocationJoinField
            End Get
            Set
                Me.inventoryLocationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryNumberJoin() As InventoryNumberSearchRowBasic
            Get
                Return Me.inventoryNumberJoinField
            End Get
            Set
                Me.inventoryNumberJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryNumberBinOnHandJoin() As InventoryNumberBinSearchRowBasic
            Get
                Return Me.inventoryNumberBinOnHandJoinField
            End Get
            Set
                Me.inventoryNumberBinOnHandJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memberItemJoin() As ItemSearchRowBasic
            Get
                Return Me.memberItemJoinField
            End Get
            Set
                ' Returns whatever object was last assigned or deserialized. A Nothing result
                ' means no memberItemJoin element was present, not an empty join.
                Me.memberItemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property obsoleteRevisionJoin() As ItemRevisionSearchRowBasic
            Get
                Return Me.obsoleteRevisionJoinField
            End Get
            Set
                Me.obsoleteRevisionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parentJoin() As ItemSearchRowBasic
            Get
                Return Me.parentJoinField
            End Get
            Set
                ' XmlSerializer skips properties with no public setter, so this Set block must
                ' stay public for parentJoin to be read back from XML.
                Me.parentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property preferredLocationJoin() As LocationSearchRowBasic
            Get
                Return Me.preferredLocationJoinField
            End Get
            Set
                Me.preferredLocationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property preferredVendorJoin() As VendorSearchRowBasic
            Get
                Return Me.preferredVendorJoinField
            End Get
            Set
                Me.preferredVendorJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pricingJoin() As PricingSearchRowBasic
            Get
                Return Me.pricingJoinField
            End Get
            Set
                Me.pricingJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopperJoin() As CustomerSearchRowBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                ' Plain store of the reference; the same CustomerSearchRowBasic instance may be
                ' shared with another row if a caller assigns it to both.
                Me.shopperJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vendorJoin() As VendorSearchRowBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replaces the whole array. To add one custom join entry, a caller must build a
                ' new, longer array and assign it here.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class LocationSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Location rows carry two join properties of the same AddressSearchRowBasic type. In XML
        ''' only the element names addressJoin and returnAddressJoin tell them apart.
        ''' </summary>
        Private basicField As LocationSearchRowBasic
        
        Private addressJoinField As AddressSearchRowBasic
        
        ''' <summary>
        ''' Independent of addressJoin: either, both or neither may be set, and one being Nothing
        ''' says nothing about the other.
        ''' </summary>
        Private returnAddressJoinField As AddressSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As LocationSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property addressJoin() As AddressSearchRowBasic
            Get
                Return Me.addressJoinField
            End Get
            Set
                Me.addressJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property returnAddressJoin() As AddressSearchRowBasic
            Get
                ' Returns the stored reference, so a caller editing the returned address part
                ' edits this row's part directly.
                Return Me.returnAddressJoinField
            End Get
            Set
                Me.returnAddressJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Same flat array rule as the other rows: Nothing and an empty array both
                ' serialize to no customSearchJoin elements.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ClassificationSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Classification, department and account rows below share one shape: basic, userJoin and
        ''' the custom join array, differing only in the type of basic.
        ''' </summary>
        Private basicField As ClassificationSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ClassificationSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Setting a basic object of the right type is all the class enforces; the compiler
                ' rejects other types, and no runtime check exists.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class DepartmentSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Built like ClassificationSearchRow. Code that handles userJoin and customSearchJoin for
        ''' one works for the other, since those property types match.
        ''' </summary>
        Private basicField As DepartmentSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As DepartmentSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class AccountSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Third row of the same three-part shape, again differing only in the basic type,
        ''' AccountSearchRowBasic.
        ''' </summary>
        Private basicField As AccountSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As AccountSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the array reference without copying it, as in every other
                ' customSearchJoin setter in this file.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:website_2025_2.lists.webservices.netsuite.com")>  _
    Public Class SiteCategorySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Uses a different XmlType namespace from the accounting classes above and has no
        ''' customSearchJoin property, so custom join data has no place on this row.
        ''' </summary>
        Private basicField As SiteCategorySearchRowBasic
        
        ''' <summary>
        ''' Typed CustomerSearchRowBasic, the same type as ItemSearchRow.shopperJoin. It is declared
        ''' before userJoin, so it is written before userJoin.
        ''' </summary>
        Private shopperJoinField As CustomerSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As SiteCategorySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopperJoin() As CustomerSearchRowBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                Me.shopperJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2025_2.lists.webservices.netsuite.com")>  _
    Public Class CouponCodeSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The smallest row here, with only basic and userJoin, under the namespace it shares with
        ''' PromotionCodeSearchRow and CampaignSearchRow.
        ''' </summary>
        Private basicField As CouponCodeSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As CouponCodeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2025_2.lists.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' PromotionCodeSearchRowBasic is also the type of CampaignSearchRow.promotionCodeJoin, so
        ''' the two places hold objects of the same class.
        ''' </summary>
        Private basicField As PromotionCodeSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As PromotionCodeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2025_2.lists.webservices.netsuite.com")>  _
    Public Class CampaignSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Campaign rows have eight named joins plus the custom join array, all optional.
        ''' </summary>
        Private basicField As CampaignSearchRowBasic
        
        ''' <summary>
        ''' Typed EntitySearchRowBasic rather than the narrower CustomerSearchRowBasic or
        ''' EmployeeSearchRowBasic used for joins elsewhere in this file.
        ''' </summary>
        Private campaignRecipientJoinField As EntitySearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        Private messagesJoinField As MessageSearchRowBasic
        
        ''' <summary>
        ''' OriginatingLeadSearchRowBasic is used only by this property in this file.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchRowBasic
        
        Private promotionCodeJoinField As PromotionCodeSearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As CampaignSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property campaignRecipientJoin() As EntitySearchRowBasic
            Get
                Return Me.campaignRecipientJoinField
            End Get
            Set
                ' Plain assignment; clearing this part with Nothing drops only the
                ' campaignRecipientJoin element.
                Me.campaignRecipientJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property originatingLeadJoin() As OriginatingLeadSearchRowBasic
            Get
                Return Me.originatingLeadJoinField
            End Get
            Set
                Me.originatingLeadJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property promotionCodeJoin() As PromotionCodeSearchRowBasic
            Get
                Return Me.promotionCodeJoinField
            End Get
            Set
                Me.promotionCodeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:financial_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class BudgetSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' The only row here without userJoin: basic and the custom join array are its only parts,
        ''' under a transactions namespace instead of a lists one.
        ''' </summary>
        Private basicField As BudgetSearchRowBasic
        
        ''' <summary>
        ''' Entries here are written after basic because of declaration order, and they are the
        ''' row's only content other than basic.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As BudgetSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2025_2.documents.webservices.netsuite.com")>  _
    Public Class FolderSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Uses a documents namespace and holds a fileJoin of the same FileSearchRowBasic type used
        ''' by ItemSearchRow and CampaignSearchRow, but no custom join array.
        ''' </summary>
        Private basicField As FolderSearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As FolderSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchRowBasic
            Get
                ' Returns the stored file part as is. Nothing means no fileJoin element was read
                ' or none has been set.
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' As with every setter here, assigning Nothing clears the part, and the next
                ' serialization leaves out the userJoin element.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
