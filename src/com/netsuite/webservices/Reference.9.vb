' Defines the objects that describe a record search as XML, in three layers. An ...Advanced type
' holds a criteria object, a columns object and two saved-search attributes. Each ...Search type
' holds a basic filter set, optional join filter sets built from other records' basic types and,
' in some cases, a repeated custom-join list. Each ...SearchBasic type holds one filter object per
' searchable field. Every property only reads or writes one private field, with no validation,
' defaulting or copying, so a tree of these objects is built by assignment, shared by reference,
' and written by XmlSerializer with each non-Nothing property as an element in declaration order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Partial Public Class CouponCodeSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' CouponCodeSearchBasic derives from SearchRecordBasic, so an instance fits anywhere that
        ''' base type is declared. Each field below starts as Nothing and stays so until a caller
        ''' sets it. XmlSerializer writes no element for a Nothing reference property, so an unset
        ''' field adds nothing to the request.
        ''' </summary>
        Private codeField As SearchStringField
        ''' <summary>
        ''' Date-typed filter, kept apart from the string and long filters so its XML carries the
        ''' SearchDateField shape rather than a plain value.
        ''' </summary>
        Private dateSentField As SearchDateField
        ''' <summary>
        ''' externalId and the externalIdString field below are independent members with different
        ''' filter types and different element names; setting one never fills or clears the other.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        Private externalIdStringField As SearchStringField
        ''' <summary>
        ''' A long-typed filter, unlike the multi-select internalId field two lines down. Each of
        ''' the two is written under its own element name only when set.
        ''' </summary>
        Private idField As SearchLongField
        Private internalIdField As SearchMultiSelectField
        ''' <summary>
        ''' internalIdNumber takes a SearchLongField while internalId above takes a
        ''' SearchMultiSelectField, so the same class offers both filter shapes; nothing here keeps
        ''' them consistent if both are set.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        ''' <summary>
        ''' Multi-select filters such as promotion and recipient each hold one
        ''' SearchMultiSelectField object, not a list, so any multiple values live inside that
        ''' object.
        ''' </summary>
        Private promotionField As SearchMultiSelectField
        Private recipientField As SearchMultiSelectField
        Private useCountField As SearchLongField
        ''' <summary>
        ''' Boolean filter and the last member, so when set it is the last child element
        ''' XmlSerializer writes for this type.
        ''' </summary>
        Private usedField As SearchBooleanField
        
        '''<remarks/>
        Public Property code() As SearchStringField
            Get
                ' Returns the stored reference itself, so changing the returned filter's own
                ' members alters this search without a further call to the setter.
                Return Me.codeField
            End Get
            Set
                ' Stores the value with no checks; assigning Nothing drops the code element from
                ' the next serialization.
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dateSent() As SearchDateField
            Get
                ' Hands back the same SearchDateField instance that was assigned, or Nothing if
                ' none was.
                Return Me.dateSentField
            End Get
            Set
                ' Accepts any SearchDateField, including one already placed in another search, in
                ' which case both searches share and serialize the same object.
                Me.dateSentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                ' No lazy creation: reading an unset externalId gives Nothing, so a caller must
                ' assign a new filter before setting its members.
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalIdString() As SearchStringField
            Get
                ' Same plain read of the backing field; the string variant is independent of the
                ' multi-select externalId.
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property id() As SearchLongField
            Get
                ' Returns Nothing until a SearchLongField is assigned.
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As SearchMultiSelectField
            Get
                ' Returns the shared multi-select filter reference for internal ids.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalIdNumber() As SearchLongField
            Get
                ' Returns the long-typed internal id filter; this is a separate element from
                ' internalId.
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property promotion() As SearchMultiSelectField
            Get
                ' The stored promotion filter, shared by reference with whoever assigned it.
                Return Me.promotionField
            End Get
            Set
                Me.promotionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property recipient() As SearchMultiSelectField
            Get
                ' The stored recipient filter, or Nothing.
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property useCount() As SearchLongField
            Get
                ' Returns the long filter for useCount exactly as assigned.
                Return Me.useCountField
            End Get
            Set
                Me.useCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property used() As SearchBooleanField
            Get
                ' Returns the boolean filter; Nothing means no used element is written.
                Return Me.usedField
            End Get
            Set
                ' Storing Nothing here is the way to remove a previously set used condition.
                Me.usedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class PromotionCodeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' PromotionCodeSearchAdvanced groups a PromotionCodeSearch as criteria with a
        ''' PromotionCodeSearchRow as columns. Both are written as child elements, criteria first,
        ''' because XmlSerializer follows declaration order; reordering these fields changes the
        ''' element order in the XML.
        ''' </summary>
        Private criteriaField As PromotionCodeSearch
        
        ''' <summary>
        ''' The row object is independent of the criteria; either may be Nothing and is then
        ''' omitted.
        ''' </summary>
        Private columnsField As PromotionCodeSearchRow
        
        ''' <summary>
        ''' Marked below with XmlAttribute, so it becomes an attribute on the advanced element
        ''' rather than a child element; a Nothing string writes no attribute at all.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' A second, separate attribute; nothing here prevents setting both savedSearchId and
        ''' savedSearchScriptId, and each is written when non-Nothing.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As PromotionCodeSearch
            Get
                ' Returns the criteria object itself, so filters added to it after assignment
                ' still appear when this object is serialized.
                Return Me.criteriaField
            End Get
            Set
                ' Replaces the whole criteria tree; the previous PromotionCodeSearch is no longer
                ' referenced from here.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As PromotionCodeSearchRow
            Get
                ' The columns object as assigned, or Nothing.
                Return Me.columnsField
            End Get
            Set
                ' Stored as is; no check ties the row type to the criteria.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' Plain read of the attribute value; no trimming or format check is done.
                Return Me.savedSearchIdField
            End Get
            Set
                ' An empty string is still written as an attribute with empty content; only
                ' Nothing omits it.
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                ' Read of the script-id attribute value.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                ' Stored without checks; the value is only written out as text.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class PromotionCodeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' PromotionCodeSearch combines its own basic filter set with a join on EmployeeSearchBasic
        ''' and a repeated custom join list; each part is optional and written only when
        ''' non-Nothing.
        ''' </summary>
        Private basicField As PromotionCodeSearchBasic
        
        ''' <summary>
        ''' Join filter set that reuses the employee basic filter type, so the same filter members
        ''' used to search employees apply here.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Array field; the XmlElement attribute on its property writes each entry as a sibling
        ''' customSearchJoin element with no wrapper, so an array of 2 gives 2 consecutive
        ''' customSearchJoin elements inside this search.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As PromotionCodeSearchBasic
            Get
                ' Returns the basic filter set reference.
                Return Me.basicField
            End Get
            Set
                ' Assigning Nothing leaves only joins, if any, in the serialized criteria.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                ' The employee join filters, shared by reference.
                Return Me.userJoinField
            End Get
            Set
                ' Stored as given; the same EmployeeSearchBasic may appear in several searches at
                ' once.
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the array itself, not a copy, so writing to an element of the result
                ' changes this search. A Nothing or zero-length array produces no customSearchJoin
                ' elements.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replaces the array reference; resizing requires assigning a new array, since the
                ' property exposes no add method.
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
    Partial Public Class CampaignSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' CampaignSearchAdvanced has the same shape as the other advanced types: criteria,
        ''' columns, then two string attributes, each written only when non-Nothing.
        ''' </summary>
        Private criteriaField As CampaignSearch
        
        ''' <summary>
        ''' Row object for the campaign search, emitted after criteria.
        ''' </summary>
        Private columnsField As CampaignSearchRow
        
        ''' <summary>
        ''' XML attribute on the advanced element, omitted when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Independent of savedSearchId; both may be written.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CampaignSearch
            Get
                ' Returns the campaign criteria object by reference.
                Return Me.criteriaField
            End Get
            Set
                ' Replaces the criteria; no copy is made.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CampaignSearchRow
            Get
                ' Columns as stored.
                Return Me.columnsField
            End Get
            Set
                ' Stored unchecked.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' Attribute value as stored.
                Return Me.savedSearchIdField
            End Get
            Set
                ' Empty string is written as an empty attribute, unlike Nothing.
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                ' Script-id attribute value as stored.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                ' Stored unchecked.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2025_2.lists.webservices.netsuite.com")>  _
    Partial Public Class CampaignSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' CampaignSearch carries the most joins of the search types here; each join field holds a
        ''' basic filter set of another record type, and elements are written in the order these
        ''' fields are declared.
        ''' </summary>
        Private basicField As CampaignSearchBasic
        
        ''' <summary>
        ''' Recipient join uses the generic EntitySearchBasic type rather than a specific record's
        ''' basic type.
        ''' </summary>
        Private campaignRecipientJoinField As EntitySearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        Private messagesJoinField As MessageSearchBasic
        
        ''' <summary>
        ''' The originatingLead join has its own OriginatingLeadSearchBasic type, not a reused
        ''' entity type.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchBasic
        
        ''' <summary>
        ''' Uses PromotionCodeSearchBasic, the same type PromotionCodeSearch.basic uses, so one
        ''' filter set class serves both as primary filters in a promotion-code search and as join
        ''' filters from a campaign search. Putting one instance in both places would serialize it
        ''' twice.
        ''' </summary>
        Private promotionCodeJoinField As PromotionCodeSearchBasic
        
        ''' <summary>
        ''' Transaction join filters; Nothing leaves the join out.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' Repeated custom joins, flattened by the XmlElement attribute on the property into
        ''' sibling elements after all named joins.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As CampaignSearchBasic
            Get
                ' Basic campaign filters, by reference.
                Return Me.basicField
            End Get
            Set
                ' Stored as given; Nothing omits the basic element.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property campaignRecipientJoin() As EntitySearchBasic
            Get
                ' Entity filters for the recipient join.
                Return Me.campaignRecipientJoinField
            End Get
            Set
                ' Stored without copy.
                Me.campaignRecipientJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchBasic
            Get
                ' FileSearchBasic join; FolderSearch below reuses the same type for its own
                ' fileJoin.
                Return Me.fileJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesJoin() As MessageSearchBasic
            Get
                ' Message join filters, as stored.
                Return Me.messagesJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.messagesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property originatingLeadJoin() As OriginatingLeadSearchBasic
            Get
                ' Originating-lead join filters, as stored.
                Return Me.originatingLeadJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.originatingLeadJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property promotionCodeJoin() As PromotionCodeSearchBasic
            Get
                ' Promotion-code join filters, as stored.
                Return Me.promotionCodeJoinField
            End Get
            Set
                ' Stored unchecked; see the shared-instance note on the field.
                Me.promotionCodeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                ' Transaction join filters, as stored.
                Return Me.transactionJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                ' Employee join filters, as stored.
                Return Me.userJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                ' Note join filters, as stored.
                Return Me.userNotesJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.userNotesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the live array; Nothing or empty writes no custom join elements.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replaces the whole array reference.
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
    Partial Public Class BudgetSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' BudgetSearchAdvanced follows the common advanced layout, pairing BudgetSearch criteria
        ''' with BudgetSearchRow columns.
        ''' </summary>
        Private criteriaField As BudgetSearch
        
        ''' <summary>
        ''' Columns element, written after criteria when set.
        ''' </summary>
        Private columnsField As BudgetSearchRow
        
        ''' <summary>
        ''' Serialized as an attribute, not an element.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Second attribute, written independently.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As BudgetSearch
            Get
                ' Budget criteria by reference.
                Return Me.criteriaField
            End Get
            Set
                ' Stored as given.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As BudgetSearchRow
            Get
                ' Columns as stored.
                Return Me.columnsField
            End Get
            Set
                ' Stored unchecked.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' Attribute value as stored.
                Return Me.savedSearchIdField
            End Get
            Set
                ' Nothing omits the attribute; an empty string writes it empty.
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                ' Script-id attribute as stored.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                ' Stored unchecked.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:financial_2025_2.transactions.webservices.netsuite.com")>  _
    Partial Public Class BudgetSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' BudgetSearch has no named joins, only its basic filter set and the repeated custom
        ''' joins.
        ''' </summary>
        Private basicField As BudgetSearchBasic
        
        ''' <summary>
        ''' Flattened into sibling customSearchJoin elements by the attribute on its property.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As BudgetSearchBasic
            Get
                ' The BudgetSearchBasic declared below, by reference.
                Return Me.basicField
            End Get
            Set
                ' Nothing leaves only custom joins, if any.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the live array, not a copy.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replaces the array reference.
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
    Partial Public Class BudgetSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' BudgetSearchBasic holds budget filters; most are multi-select, with one double filter
        ''' for amount and one boolean filter, followed by an array of custom field filters written
        ''' last.
        ''' </summary>
        Private accountField As SearchMultiSelectField
        
        Private accountingBookField As SearchMultiSelectField
        
        ''' <summary>
        ''' The only floating-point filter in this class, typed SearchDoubleField.
        ''' </summary>
        Private amountField As SearchDoubleField
        
        Private categoryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Backs the bracketed [class] property; the brackets only let a VB keyword serve as a
        ''' name, and the XML element is still named class.
        ''' </summary>
        Private classField As SearchMultiSelectField
        
        Private currencyField As SearchMultiSelectField
        
        Private customerField As SearchMultiSelectField
        
        Private departmentField As SearchMultiSelectField
        
        ''' <summary>
        ''' Backs the bracketed [global] property, whose element name is global.
        ''' </summary>
        Private globalField As SearchBooleanField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private itemField As SearchMultiSelectField
        
        Private locationField As SearchMultiSelectField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' year and year2 are two independent multi-select filters with separate elements; nothing
        ''' links or orders their values.
        ''' </summary>
        Private yearField As SearchMultiSelectField
        
        Private year2Field As SearchMultiSelectField
        
        ''' <summary>
        ''' Array of custom field filters; the XmlArrayItem attribute on its property wraps entries
        ''' in one customFieldList element with a customField child for each, so 3 entries give one
        ''' wrapper holding 3 children.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property account() As SearchMultiSelectField
            Get
                ' Returns the account filter by reference.
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountingBook() As SearchMultiSelectField
            Get
                ' Accounting book filter, as stored.
                Return Me.accountingBookField
            End Get
            Set
                Me.accountingBookField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amount() As SearchDoubleField
            Get
                ' Amount filter, as stored.
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As SearchMultiSelectField
            Get
                ' Category filter, as stored.
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As SearchMultiSelectField
            Get
                ' Returns the class filter; callers use [class] in VB to reach it.
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currency() As SearchMultiSelectField
            Get
                ' Currency filter, as stored.
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customer() As SearchMultiSelectField
            Get
                ' Customer filter, as stored.
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As SearchMultiSelectField
            Get
                ' Department filter, as stored.
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [global]() As SearchBooleanField
            Get
                ' Returns the global boolean filter; callers write [global] in VB.
                Return Me.globalField
            End Get
            Set
                Me.globalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As SearchMultiSelectField
            Get
                ' Internal id multi-select filter, separate from internalIdNumber.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalIdNumber() As SearchLongField
            Get
                ' Long-typed internal id filter.
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property item() As SearchMultiSelectField
            Get
                ' Item filter, as stored.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As SearchMultiSelectField
            Get
                ' Location filter, as stored.
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As SearchMultiSelectField
            Get
                ' Subsidiary filter, as stored.
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property year() As SearchMultiSelectField
            Get
                ' First year filter.
                Return Me.yearField
            End Get
            Set
                Me.yearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property year2() As SearchMultiSelectField
            Get
                ' Second, independent year filter.
                Return Me.year2Field
            End Get
            Set
                Me.year2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' Returns the live array. A Nothing array omits the customFieldList wrapper, while
                ' a zero-length array still writes an empty wrapper element.
                Return Me.customFieldListField
            End Get
            Set
                ' With IsNullable false on the item attribute, Nothing entries inside the array
                ' are skipped rather than written as nil elements.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2025_2.documents.webservices.netsuite.com")>  _
    Partial Public Class FolderSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' FolderSearchAdvanced pairs FolderSearch criteria with FolderSearchRow columns plus the
        ''' two saved-search attributes.
        ''' </summary>
        Private criteriaField As FolderSearch
        
        ''' <summary>
        ''' Columns element, after criteria.
        ''' </summary>
        Private columnsField As FolderSearchRow
        
        ''' <summary>
        ''' Attribute on the advanced element.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Independent second attribute.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As FolderSearch
            Get
                ' Folder criteria by reference.
                Return Me.criteriaField
            End Get
            Set
                ' Stored as given.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As FolderSearchRow
            Get
                ' Columns as stored.
                Return Me.columnsField
            End Get
            Set
                ' Stored unchecked.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' Attribute value as stored.
                Return Me.savedSearchIdField
            End Get
            Set
                ' Nothing omits the attribute.
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                ' Script-id attribute as stored.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                ' Stored unchecked.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2025_2.documents.webservices.netsuite.com")>  _
    Partial Public Class FolderSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' FolderSearch has two named joins and, unlike several other search types here, no
        ''' customSearchJoin list.
        ''' </summary>
        Private basicField As FolderSearchBasic
        
        ''' <summary>
        ''' Reuses FileSearchBasic, the same filter type CampaignSearch uses for its file join.
        ''' </summary>
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' Employee join filters.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As FolderSearchBasic
            Get
                ' Folder basic filters, by reference.
                Return Me.basicField
            End Get
            Set
                ' Stored as given.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchBasic
            Get
                ' File join filters, as stored.
                Return Me.fileJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                ' Employee join filters, as stored.
                Return Me.userJoinField
            End Get
            Set
                ' Stored unchecked.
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
    Partial Public Class FolderSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' FolderSearchBasic declares no customFieldList, unlike BudgetSearchBasic; its class
        ''' filter backs the bracketed [class] property.
        ''' </summary>
        Private classField As SearchMultiSelectField
        
        Private departmentField As SearchMultiSelectField
        
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' Multi-select and string external id filters are separate members, written as separate
        ''' elements.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private groupField As SearchMultiSelectField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' Boolean filter; a SearchBooleanField left as Nothing writes nothing, which differs from
        ''' a filter object set to false.
        ''' </summary>
        Private isTopLevelField As SearchBooleanField
        
        Private lastModifiedDateField As SearchDateField
        
        Private locationField As SearchMultiSelectField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' numFiles and size are long-typed filters, each a SearchLongField object rather than a
        ''' bare number.
        ''' </summary>
        Private numFilesField As SearchLongField
        
        Private ownerField As SearchMultiSelectField
        
        ''' <summary>
        ''' parent and predecessor are multi-select filters stored side by side with no link between
        ''' them.
        ''' </summary>
        Private parentField As SearchMultiSelectField
        
        Private predecessorField As SearchMultiSelectField
        
        ''' <summary>
        ''' Backs the bracketed [private] property, whose element name is private.
        ''' </summary>
        Private privateField As SearchBooleanField
        
        Private sizeField As SearchLongField
        
        Private subsidiaryField As SearchMultiSelectField
        
        '''<remarks/>
        Public Property [class]() As SearchMultiSelectField
            Get
                ' Class filter; reach it as [class] from VB.
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As SearchMultiSelectField
            Get
                ' Department filter, as stored.
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                ' Description string filter, as stored.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                ' Multi-select external id filter.
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalIdString() As SearchStringField
            Get
                ' String external id filter.
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property group() As SearchMultiSelectField
            Get
                ' Group filter, as stored.
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As SearchMultiSelectField
            Get
                ' Multi-select internal id filter.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalIdNumber() As SearchLongField
            Get
                ' Long internal id filter.
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As SearchBooleanField
            Get
                ' Inactive flag filter.
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isTopLevel() As SearchBooleanField
            Get
                ' Top-level flag filter.
                Return Me.isTopLevelField
            End Get
            Set
                Me.isTopLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As SearchDateField
            Get
                ' Last-modified date filter.
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As SearchMultiSelectField
            Get
                ' Location filter, as stored.
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As SearchStringField
            Get
                ' Name string filter.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property numFiles() As SearchLongField
            Get
                ' File-count long filter.
                Return Me.numFilesField
            End Get
            Set
                Me.numFilesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owner() As SearchMultiSelectField
            Get
                ' Owner filter, as stored.
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parent() As SearchMultiSelectField
            Get
                ' Parent filter, as stored.
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property predecessor() As SearchMultiSelectField
            Get
                ' Predecessor filter, as stored.
                Return Me.predecessorField
            End Get
            Set
                Me.predecessorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [private]() As SearchBooleanField
            Get
                ' Private flag filter; reach it as [private] from VB.
                Return Me.privateField
            End Get
            Set
                Me.privateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property size() As SearchLongField
            Get
                ' Size long filter.
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As SearchMultiSelectField
            Get
                ' Subsidiary filter, last element of this type when set.
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2025_2.documents.webservices.netsuite.com")>  _
    Partial Public Class FileSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' FileSearchAdvanced pairs FileSearch criteria with FileSearchRow columns plus the two
        ''' saved-search attributes.
        ''' </summary>
        Private criteriaField As FileSearch
        
        ''' <summary>
        ''' Columns element, after criteria.
        ''' </summary>
        Private columnsField As FileSearchRow
        
        ''' <summary>
        ''' Attribute on the advanced element.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Independent second attribute.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As FileSearch
            Get
                ' File criteria by reference.
                Return Me.criteriaField
            End Get
            Set
                ' Stored as given.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As FileSearchRow
            Get
                ' Columns as stored.
                Return Me.columnsField
            End Get
            Set
                ' Stored unchecked.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' Attribute value as stored.
                Return Me.savedSearchIdField
            End Get
            Set
                ' Nothing omits the attribute.
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                ' Script-id attribute as stored.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                ' Stored unchecked.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2025_2.documents.webservices.netsuite.com")>  _
    Partial Public Class FileSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' FileSearch has a basic set and two joins, no custom join list.
        ''' </summary>
        Private basicField As FileSearchBasic
        
        ''' <summary>
        ''' Join typed as CustomerSearchBasic though named shopperJoin, so customer filter members
        ''' apply.
        ''' </summary>
        Private shopperJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' Employee join filters.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As FileSearchBasic
            Get
                ' File basic filters, by reference.
                Return Me.basicField
            End Get
            Set
                ' Stored as given.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopperJoin() As CustomerSearchBasic
            Get
                ' Customer-typed join filters, as stored.
                Return Me.shopperJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.shopperJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                ' Employee join filters, as stored.
                Return Me.userJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Partial Public Class PaycheckSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' PaycheckSearchAdvanced pairs PaycheckSearch criteria with PaycheckSearchRow columns plus
        ''' the two saved-search attributes.
        ''' </summary>
        Private criteriaField As PaycheckSearch
        
        ''' <summary>
        ''' Columns element, after criteria.
        ''' </summary>
        Private columnsField As PaycheckSearchRow
        
        ''' <summary>
        ''' Attribute on the advanced element.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Independent second attribute.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As PaycheckSearch
            Get
                ' Paycheck criteria by reference.
                Return Me.criteriaField
            End Get
            Set
                ' Stored as given.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As PaycheckSearchRow
            Get
                ' Columns as stored.
                Return Me.columnsField
            End Get
            Set
                ' Stored unchecked.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' Attribute value as stored.
                Return Me.savedSearchIdField
            End Get
            Set
                ' Nothing omits the attribute.
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                ' Script-id attribute as stored.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                ' Stored unchecked.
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
    Partial Public Class PaycheckSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' PaycheckSearch joins employee and payroll-item filter sets; it has no custom join list.
        ''' </summary>
        Private basicField As PaycheckSearchBasic
        
        ''' <summary>
        ''' Employee join filters, reusing the employee basic type.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Payroll-item join filters.
        ''' </summary>
        Private payrollItemJoinField As PayrollItemSearchBasic
        
        '''<remarks/>
        Public Property basic() As PaycheckSearchBasic
            Get
                ' Paycheck basic filters, by reference.
                Return Me.basicField
            End Get
            Set
                ' Stored as given.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                ' Employee join filters, as stored.
                Return Me.employeeJoinField
            End Get
            Set
                ' Stored unchecked.
                Me.employeeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property payrollItemJoin() As PayrollItemSearchBasic
            Get
                ' Payroll-item join filters, as stored.
                Return Me.payrollItemJoinField
            End Get
            Set
                ' Stored unchecked; this is the last element written for a PaycheckSearch.
                Me.payrollItemJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
