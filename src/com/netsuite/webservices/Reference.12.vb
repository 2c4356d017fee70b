' Defines the serializable data classes exchanged with a SOAP web service, plus the event-argument
' classes that deliver results of its asynchronous calls. The search classes each hold one basic
' criteria object and optional join criteria, and XmlSerializer writes each non-null member as a
' child element named after its property, so a caller builds a query by filling in only the joins
' it needs. Classes that inherit SoapHeader can be carried in the SOAP header instead of the body.
' A value-type member paired with an XmlIgnore Specified flag is written only when that flag is
' True. The completed-event-args classes rethrow any stored error before casting the first entry
' of an untyped result array to the typed response.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' Holds the criteria for a customer query: filters on the customer itself in basic, plus one
    ''' optional criteria object for each related record type reachable through a join. The XmlType
    ''' namespace places this type in the relationships schema, while each join property keeps the
    ''' schema of its own declared type. DesignerCategory("code") makes the class open in the code
    ''' view, and DebuggerStepThrough makes the debugger step over these simple accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2025_2.lists.webservices.netsuite.com")>  _
    Public Class CustomerSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria on the customer records themselves. When it is Nothing, XmlSerializer leaves
        ''' the basic element out of the request, because a null reference member without IsNullable
        ''' is skipped and not written as an empty element.
        ''' </summary>
        Private basicField As CustomerSearchBasic
        
        ''' <summary>
        ''' Each join field below starts as Nothing and stays out of the XML until a caller assigns
        ''' it, so an untouched CustomerSearch serializes only the members that were set.
        ''' </summary>
        Private billingAccountJoinField As BillingAccountSearchBasic
        
        Private billingScheduleJoinField As BillingScheduleSearchBasic
        
        Private callJoinField As PhoneCallSearchBasic
        
        Private campaignResponseJoinField As CampaignSearchBasic
        
        Private caseJoinField As SupportCaseSearchBasic
        
        Private contactJoinField As ContactSearchBasic
        
        ''' <summary>
        ''' Has the same type as contactJoinField. In the XML, only the property name, which becomes
        ''' the element name, tells the two joins apart, so renaming either property changes what
        ''' the service receives and what it can match on reading.
        ''' </summary>
        Private contactPrimaryJoinField As ContactSearchBasic
        
        Private eventJoinField As CalendarEventSearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' Shares FileSearchBasic with fileJoinField. As with the contact pair, the element name is
        ''' the only thing that separates these two criteria sets on the wire.
        ''' </summary>
        Private hostedPageJoinField As FileSearchBasic
        
        Private jobJoinField As JobSearchBasic
        
        Private leadSourceJoinField As CampaignSearchBasic
        
        ''' <summary>
        ''' Three join fields use MessageSearchBasic: messagesJoin, messagesFromJoin and
        ''' messagesToJoin. One criteria type serves all three, and the property used decides which
        ''' element the criteria are written under.
        ''' </summary>
        Private messagesJoinField As MessageSearchBasic
        
        Private messagesFromJoinField As MessageSearchBasic
        
        Private messagesToJoinField As MessageSearchBasic
        
        Private mseSubsidiaryJoinField As MseSubsidiarySearchBasic
        
        Private opportunityJoinField As OpportunitySearchBasic
        
        Private originatingLeadJoinField As OriginatingLeadSearchBasic
        
        ''' <summary>
        ''' CustomerSearchBasic appears four times in this class: as basic and as the
        ''' parentCustomer, subCustomer and topLevelParent joins. The same kind of criteria object
        ''' fits any of these slots, so putting it under the wrong property still serializes without
        ''' error but ends up under a different element.
        ''' </summary>
        Private parentCustomerJoinField As CustomerSearchBasic
        
        Private partnerJoinField As PartnerSearchBasic
        
        Private paymentInstrumentJoinField As PaymentInstrumentSearchBasic
        
        Private pricingJoinField As PricingSearchBasic
        
        ''' <summary>
        ''' ItemSearchBasic is shared by purchasedItemJoin, upsellItemJoin and webSiteItemJoin, so
        ''' mixing up these three properties goes unnoticed at compile time.
        ''' </summary>
        Private purchasedItemJoinField As ItemSearchBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchBasic
        
        ''' <summary>
        ''' EmployeeSearchBasic serves both salesRepJoin and userJoin, another pair that only the
        ''' element name distinguishes.
        ''' </summary>
        Private salesRepJoinField As EmployeeSearchBasic
        
        Private subCustomerJoinField As CustomerSearchBasic
        
        Private taskJoinField As TaskSearchBasic
        
        Private taxRegistrationJoinField As EntityTaxRegistrationSearchBasic
        
        Private timeJoinField As TimeBillSearchBasic
        
        Private topLevelParentJoinField As CustomerSearchBasic
        
        Private transactionJoinField As TransactionSearchBasic
        
        Private upsellItemJoinField As ItemSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Private userNotesJoinField As NoteSearchBasic
        
        Private webSiteCategoryJoinField As SiteCategorySearchBasic
        
        Private webSiteItemJoinField As ItemSearchBasic
        
        ''' <summary>
        ''' Open-ended list of extra join criteria, in contrast to the fixed single-valued joins
        ''' above. It stays Nothing until assigned, and nothing in this class creates or resizes the
        ''' array.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        ''' <summary>
        ''' All properties here are plain pass-throughs to their backing fields, with no validation,
        ''' copying or change notification. XmlSerializer reads and writes through these public
        ''' properties, not through the private fields.
        ''' </summary>
        Public Property basic() As CustomerSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element for this join is named billingAccountJoin after the property. Nothing
        ''' besides the property name sets the element name, so a rename changes the wire format.
        ''' </summary>
        Public Property billingAccountJoin() As BillingAccountSearchBasic
            Get
                Return Me.billingAccountJoinField
            End Get
            Set
                Me.billingAccountJoinField = value
            End Set
        End Property
        
        Public Property billingScheduleJoin() As BillingScheduleSearchBasic
            Get
                Return Me.billingScheduleJoinField
            End Get
            Set
                Me.billingScheduleJoinField = value
            End Set
        End Property
        
        Public Property callJoin() As PhoneCallSearchBasic
            Get
                Return Me.callJoinField
            End Get
            Set
                Me.callJoinField = value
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
        
        Public Property contactPrimaryJoin() As ContactSearchBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                Me.contactPrimaryJoinField = value
            End Set
        End Property
        
        Public Property eventJoin() As CalendarEventSearchBasic
            Get
                Return Me.eventJoinField
            End Get
            Set
                Me.eventJoinField = value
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
        
        Public Property hostedPageJoin() As FileSearchBasic
            Get
                Return Me.hostedPageJoinField
            End Get
            Set
                Me.hostedPageJoinField = value
            End Set
        End Property
        
        Public Property jobJoin() As JobSearchBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
            End Set
        End Property
        
        Public Property leadSourceJoin() As CampaignSearchBasic
            Get
                Return Me.leadSourceJoinField
            End Get
            Set
                Me.leadSourceJoinField = value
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
        
        Public Property mseSubsidiaryJoin() As MseSubsidiarySearchBasic
            Get
                Return Me.mseSubsidiaryJoinField
            End Get
            Set
                Me.mseSubsidiaryJoinField = value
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
        
        Public Property parentCustomerJoin() As CustomerSearchBasic
            Get
                Return Me.parentCustomerJoinField
            End Get
            Set
                Me.parentCustomerJoinField = value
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
        
        Public Property paymentInstrumentJoin() As PaymentInstrumentSearchBasic
            Get
                Return Me.paymentInstrumentJoinField
            End Get
            Set
                Me.paymentInstrumentJoinField = value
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
        
        Public Property purchasedItemJoin() As ItemSearchBasic
            Get
                Return Me.purchasedItemJoinField
            End Get
            Set
                Me.purchasedItemJoinField = value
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
        
        Public Property salesRepJoin() As EmployeeSearchBasic
            Get
                Return Me.salesRepJoinField
            End Get
            Set
                Me.salesRepJoinField = value
            End Set
        End Property
        
        Public Property subCustomerJoin() As CustomerSearchBasic
            Get
                Return Me.subCustomerJoinField
            End Get
            Set
                Me.subCustomerJoinField = value
            End Set
        End Property
        
        Public Property taskJoin() As TaskSearchBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
            End Set
        End Property
        
        Public Property taxRegistrationJoin() As EntityTaxRegistrationSearchBasic
            Get
                Return Me.taxRegistrationJoinField
            End Get
            Set
                Me.taxRegistrationJoinField = value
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
        
        Public Property topLevelParentJoin() As CustomerSearchBasic
            Get
                Return Me.topLevelParentJoinField
            End Get
            Set
                Me.topLevelParentJoinField = value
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
        
        Public Property upsellItemJoin() As ItemSearchBasic
            Get
                Return Me.upsellItemJoinField
            End Get
            Set
                Me.upsellItemJoinField = value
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
        
        Public Property webSiteCategoryJoin() As SiteCategorySearchBasic
            Get
                Return Me.webSiteCategoryJoinField
            End Get
            Set
                Me.webSiteCategoryJoinField = value
            End Set
        End Property
        
        Public Property webSiteItemJoin() As ItemSearchBasic
            Get
                Return Me.webSiteItemJoinField
            End Get
            Set
                Me.webSiteItemJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattens the array. Each entry is written as its own customSearchJoin element directly
        ''' under the search element, with no wrapping list element. A Nothing array writes no
        ''' elements, and on reading, the repeated elements are gathered back into a new array.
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
    ''' Combines ContactSearch criteria with a ContactSearchRow column selection and two optional
    ''' saved-search identifiers. It derives from SearchRecord like the plain search classes, so it
    ''' can be used wherever a SearchRecord is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ContactSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter part of the advanced search. It reuses the full ContactSearch type, with its
        ''' basic criteria and joins, and is written as a criteria child element. Nothing leaves the
        ''' element out.
        ''' </summary>
        Private criteriaField As ContactSearch
        
        ''' <summary>
        ''' Column selection, written as a columns element. It is independent of criteria, and each
        ''' may be set or left as Nothing on its own.
        ''' </summary>
        Private columnsField As ContactSearchRow
        
        ''' <summary>
        ''' Written as an XML attribute on the search element, not as a child element. When it is
        ''' Nothing, the attribute is omitted.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As ContactSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As ContactSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute turns this string into an attribute of the enclosing element. Only simple
        ''' types can be attributes, which is why the two saved-search identifiers are strings while
        ''' criteria and columns are elements.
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
        ''' Same attribute handling as savedSearchId. The class does not check whether one, both or
        ''' neither identifier is supplied, and serializes whatever combination the caller sets.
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
    ''' Contact version of the customer search: a basic criteria object plus optional joins.
    ''' Customer, job, partner and vendor each appear in three joins here (plain, primary and
    ''' parent), and each of those three shares one criteria type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ContactSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Unlike CustomerSearch.basic, which takes CustomerSearchBasic, the basic criteria here
        ''' use ContactSearchBasic. Each search class pairs its basic slot with its own record's
        ''' criteria type.
        ''' </summary>
        Private basicField As ContactSearchBasic
        
        Private callJoinField As PhoneCallSearchBasic
        
        Private campaignResponseJoinField As CampaignSearchBasic
        
        Private caseJoinField As SupportCaseSearchBasic
        
        ''' <summary>
        ''' customerJoin, customerPrimaryJoin and parentCustomerJoin all hold CustomerSearchBasic.
        ''' Only the property name that becomes the element name keeps them apart.
        ''' </summary>
        Private customerJoinField As CustomerSearchBasic
        
        Private customerPrimaryJoinField As CustomerSearchBasic
        
        Private eventJoinField As CalendarEventSearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' jobJoin, jobPrimaryJoin and parentJobJoin all take JobSearchBasic, so they follow the
        ''' same naming-only distinction as the customer trio.
        ''' </summary>
        Private jobJoinField As JobSearchBasic
        
        Private jobPrimaryJoinField As JobSearchBasic
        
        Private messagesJoinField As MessageSearchBasic
        
        Private messagesFromJoinField As MessageSearchBasic
        
        Private messagesToJoinField As MessageSearchBasic
        
        Private opportunityJoinField As OpportunitySearchBasic
        
        Private parentCustomerJoinField As CustomerSearchBasic
        
        Private parentJobJoinField As JobSearchBasic
        
        ''' <summary>
        ''' parentPartnerJoin, partnerJoin and partnerPrimaryJoin all hold PartnerSearchBasic.
        ''' </summary>
        Private parentPartnerJoinField As PartnerSearchBasic
        
        ''' <summary>
        ''' parentVendorJoin, vendorJoin and vendorPrimaryJoin all hold VendorSearchBasic. Vendor
        ''' joins exist in this class but not in CustomerSearch.
        ''' </summary>
        Private parentVendorJoinField As VendorSearchBasic
        
        Private partnerJoinField As PartnerSearchBasic
        
        Private partnerPrimaryJoinField As PartnerSearchBasic
        
        Private purchasedItemJoinField As ItemSearchBasic
        
        Private taskJoinField As TaskSearchBasic
        
        Private transactionJoinField As TransactionSearchBasic
        
        Private upsellItemJoinField As ItemSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Private userNotesJoinField As NoteSearchBasic
        
        Private vendorJoinField As VendorSearchBasic
        
        Private vendorPrimaryJoinField As VendorSearchBasic
        
        ''' <summary>
        ''' Same flattened custom-join list as in CustomerSearch. It stays Nothing until assigned
        ''' and writes no elements while it is Nothing.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As ContactSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property callJoin() As PhoneCallSearchBasic
            Get
                Return Me.callJoinField
            End Get
            Set
                Me.callJoinField = value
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
        
        Public Property caseJoin() As SupportCaseSearchBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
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
        
        Public Property customerPrimaryJoin() As CustomerSearchBasic
            Get
                Return Me.customerPrimaryJoinField
            End Get
            Set
                Me.customerPrimaryJoinField = value
            End Set
        End Property
        
        Public Property eventJoin() As CalendarEventSearchBasic
            Get
                Return Me.eventJoinField
            End Get
            Set
                Me.eventJoinField = value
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
        
        Public Property jobJoin() As JobSearchBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
            End Set
        End Property
        
        Public Property jobPrimaryJoin() As JobSearchBasic
            Get
                Return Me.jobPrimaryJoinField
            End Get
            Set
                Me.jobPrimaryJoinField = value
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
        
        Public Property opportunityJoin() As OpportunitySearchBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = value
            End Set
        End Property
        
        Public Property parentCustomerJoin() As CustomerSearchBasic
            Get
                Return Me.parentCustomerJoinField
            End Get
            Set
                Me.parentCustomerJoinField = value
            End Set
        End Property
        
        Public Property parentJobJoin() As JobSearchBasic
            Get
                Return Me.parentJobJoinField
            End Get
            Set
                Me.parentJobJoinField = value
            End Set
        End Property
        
        Public Property parentPartnerJoin() As PartnerSearchBasic
            Get
                Return Me.parentPartnerJoinField
            End Get
            Set
                Me.parentPartnerJoinField = value
            End Set
        End Property
        
        Public Property parentVendorJoin() As VendorSearchBasic
            Get
                Return Me.parentVendorJoinField
            End Get
            Set
                Me.parentVendorJoinField = value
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
        
        Public Property partnerPrimaryJoin() As PartnerSearchBasic
            Get
                Return Me.partnerPrimaryJoinField
            End Get
            Set
                Me.partnerPrimaryJoinField = value
            End Set
        End Property
        
        Public Property purchasedItemJoin() As ItemSearchBasic
            Get
                Return Me.purchasedItemJoinField
            End Get
            Set
                Me.purchasedItemJoinField = value
            End Set
        End Property
        
        Public Property taskJoin() As TaskSearchBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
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
        
        Public Property upsellItemJoin() As ItemSearchBasic
            Get
                Return Me.upsellItemJoinField
            End Get
            Set
                Me.upsellItemJoinField = value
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
        
        Public Property vendorPrimaryJoin() As VendorSearchBasic
            Get
                Return Me.vendorPrimaryJoinField
            End Get
            Set
                Me.vendorPrimaryJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in CustomerSearch, the array entries are written as sibling customSearchJoin elements
        ''' with no wrapper.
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
    ''' Search criteria consisting of a single group reference. The type lives in the common schema,
    ''' not the relationships schema, and it derives from SearchRecordBasic, whereas CustomerSearch,
    ''' ContactSearch and ContactSearchAdvanced derive from SearchRecord.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class GroupMemberSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' The only criterion in this class. If it is left as Nothing, the groupId element is
        ''' omitted, and an instance with no elements beyond any inherited ones is serialized.
        ''' </summary>
        Private groupIdField As RecordRef
        
        Public Property groupId() As RecordRef
            Get
                Return Me.groupIdField
            End Get
            Set
                Me.groupIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a reason code reference with a free-text memo. It has no base class and does not
    ''' inherit SoapHeader, so it is serialized only as part of some enclosing object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class DeletionReason
        
        ''' <summary>
        ''' Reference-typed, so when it is Nothing the element is simply left out. No Specified flag
        ''' is needed, unlike for value types.
        ''' </summary>
        Private deletionReasonCodeField As RecordRef
        
        ''' <summary>
        ''' Free text, copied as given into the deletionReasonMemo element. Nothing here limits its
        ''' length or content.
        ''' </summary>
        Private deletionReasonMemoField As String
        
        Public Property deletionReasonCode() As RecordRef
            Get
                Return Me.deletionReasonCodeField
            End Get
            Set
                Me.deletionReasonCodeField = value
            End Set
        End Property
        
        Public Property deletionReasonMemo() As String
            Get
                Return Me.deletionReasonMemoField
            End Get
            Set
                Me.deletionReasonMemoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request data for changing an account's email address. The three strings are reference types
    ''' and are omitted when Nothing, while the one Boolean uses a Specified flag to tell apart "not
    ''' sent" and "false".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ChangeEmail
        
        ''' <summary>
        ''' Stored and serialized exactly as assigned. The class itself does not compare, hash or
        ''' clear it.
        ''' </summary>
        Private currentPasswordField As String
        
        Private newEmailField As String
        
        ''' <summary>
        ''' Second copy of the new address. The class does not compare newEmail and newEmail2; each
        ''' is written as its own element.
        ''' </summary>
        Private newEmail2Field As String
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so by itself XmlSerializer cannot tell an unset value from
        ''' False. justThisAccountFieldSpecified carries that information.
        ''' </summary>
        Private justThisAccountField As Boolean
        
        ''' <summary>
        ''' Companion flag read by XmlSerializer through justThisAccountSpecified. The serializer
        ''' recognises it by the member name plus the Specified suffix, so renaming either breaks
        ''' the pairing.
        ''' </summary>
        Private justThisAccountFieldSpecified As Boolean
        
        Public Property currentPassword() As String
            Get
                Return Me.currentPasswordField
            End Get
            Set
                Me.currentPasswordField = value
            End Set
        End Property
        
        Public Property newEmail() As String
            Get
                Return Me.newEmailField
            End Get
            Set
                Me.newEmailField = value
            End Set
        End Property
        
        Public Property newEmail2() As String
            Get
                Return Me.newEmail2Field
            End Get
            Set
                Me.newEmail2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property alone does not send anything. For example, justThisAccount = True
        ''' with justThisAccountSpecified still False writes no element, and the element appears
        ''' with value true only when the flag is also set to True.
        ''' </summary>
        Public Property justThisAccount() As Boolean
            Get
                Return Me.justThisAccountField
            End Get
            Set
                Me.justThisAccountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. On reading, the serializer sets it to
        ''' True only when a justThisAccount element was present, so a False value with a False flag
        ''' means "absent", not "false".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property justThisAccountSpecified() As Boolean
            Get
                Return Me.justThisAccountFieldSpecified
            End Get
            Set
                Me.justThisAccountFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one role entry: a role reference plus three optional Boolean markers. Each marker
    ''' has its own Specified flag, so every combination of present and absent markers can be
    ''' represented.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class WsRole
        
        Private roleField As RecordRef
        
        ''' <summary>
        ''' Read the value only together with isDefaultFieldSpecified. After deserialization, False
        ''' with the flag False means the element was missing.
        ''' </summary>
        Private isDefaultField As Boolean
        
        Private isDefaultFieldSpecified As Boolean
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private isLoggedInRoleField As Boolean
        
        Private isLoggedInRoleFieldSpecified As Boolean
        
        Public Property role() As RecordRef
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with every Specified pair in this document, the value and its flag are set
        ''' independently. To send true, a caller must set both isDefault and isDefaultSpecified.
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
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for isInactive: the serializer writes the element only while this flag is
        ''' True, and sets the flag when the element is read.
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
        ''' Read isLoggedInRoleSpecified before trusting this value. An entry where the element was
        ''' missing reads as False here.
        ''' </summary>
        Public Property isLoggedInRole() As Boolean
            Get
                Return Me.isLoggedInRoleField
            End Get
            Set
                Me.isLoggedInRoleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isLoggedInRoleSpecified() As Boolean
            Get
                Return Me.isLoggedInRoleFieldSpecified
            End Get
            Set
                Me.isLoggedInRoleFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response shape that combines a status, a user reference and a list of role entries. The
    ''' class sits in the messages namespace, but its status and role list are placed in the core
    ''' namespace by the attributes on their properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SessionResponse
        
        Private statusField As Status
        
        Private userIdField As RecordRef
        
        Private wsRoleListField() As WsRole
        
        ''' <summary>
        ''' Overrides the element namespace for status alone. Without the override the element would
        ''' be expected in the class's messages namespace, and a response that puts it in core would
        ''' leave this property as Nothing after reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the class's own messages namespace, because no element attribute overrides it.
        ''' </summary>
        Public Property userId() As RecordRef
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray adds a wsRoleList wrapper element in the core namespace, and XmlArrayItem names
        ''' each child wsRole. This differs from the flattened customSearchJoin arrays, which have
        ''' no wrapper. IsNullable false means a Nothing entry is not written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("wsRole", IsNullable:=false)>  _
        Public Property wsRoleList() As WsRole()
            Get
                ' Returns the stored array itself. When the response had no wsRoleList element,
                ' this stays Nothing, so callers should check for Nothing before looping over it.
                Return Me.wsRoleListField
            End Get
            Set
                Me.wsRoleListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request data for a password change: the current password and two new-password strings. Each
    ''' is written only when it is not Nothing, and the class does not compare the two new values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ChangePassword
        
        Private currentPasswordField As String
        
        Private newPasswordField As String
        
        Private newPassword2Field As String
        
        Public Property currentPassword() As String
            Get
                Return Me.currentPasswordField
            End Get
            Set
                Me.currentPasswordField = value
            End Set
        End Property
        
        Public Property newPassword() As String
            Get
                Return Me.newPasswordField
            End Get
            Set
                Me.newPasswordField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of newPassword. The class neither checks that they match nor fills one from
        ''' the other.
        ''' </summary>
        Public Property newPassword2() As String
            Get
                Return Me.newPassword2Field
            End Get
            Set
                Me.newPassword2Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Signature element that carries its algorithm as an attribute and its value as the element's
    ''' text. Both pieces must be set for the signature element to have both parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TokenPassportSignature
        
        Private algorithmField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' Written as an algorithm attribute on the signature element, and omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property algorithm() As String
            Get
                Return Me.algorithmField
            End Get
            Set
                Me.algorithmField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText makes Value the character content of the signature element instead of a child
        ''' element. A class can have only one member marked this way, so adding another text member
        ''' would make XmlSerializer reject the type.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header carrying account, consumer key, token, nonce, timestamp and signature. It inherits
    ''' SoapHeader, so a web-service proxy can send it in the SOAP Header, and XmlRoot names that
    ''' header element tokenPassport in the messages namespace while its type is declared in core.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("tokenPassport", [Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class TokenPassport
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' The string members below are written as child elements only when they are not Nothing.
        ''' This class builds or checks none of them; the caller supplies every value.
        ''' </summary>
        Private accountField As String
        
        Private consumerKeyField As String
        
        Private tokenField As String
        
        Private nonceField As String
        
        ''' <summary>
        ''' A Long with no Specified companion, so it is always serialized. Leaving it unset sends 0
        ''' and does not drop the element.
        ''' </summary>
        Private timestampField As Long
        
        ''' <summary>
        ''' Nested element whose algorithm attribute and text content come from
        ''' TokenPassportSignature. When it is Nothing, the signature element is omitted.
        ''' </summary>
        Private signatureField As TokenPassportSignature
        
        Public Property account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        Public Property consumerKey() As String
            Get
                Return Me.consumerKeyField
            End Get
            Set
                Me.consumerKeyField = value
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
        
        Public Property nonce() As String
            Get
                Return Me.nonceField
            End Get
            Set
                Me.nonceField = value
            End Set
        End Property
        
        Public Property timestamp() As Long
            Get
                Return Me.timestampField
            End Get
            Set
                Me.timestampField = value
            End Set
        End Property
        
        Public Property signature() As TokenPassportSignature
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header with a single nsId string. Because it inherits SoapHeader, inherited members such as
    ''' MustUnderstand can also be set on it, and XmlRoot fixes its element name as documentInfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("documentInfo", [Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class DocumentInfo
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Written as the one child of the documentInfo header, and left out when Nothing.
        ''' </summary>
        Private nsIdField As String
        
        Public Property nsId() As String
            Get
                Return Me.nsIdField
            End Get
            Set
                Me.nsIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header that controls search behaviour through two Booleans with default values and an
    ''' optional page size. The constructor and the DefaultValue attributes together decide which
    ''' elements actually go on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("searchPreferences", [Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class SearchPreferences
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Starts as True because of the constructor, not because of the field's own default of
        ''' False.
        ''' </summary>
        Private bodyFieldsOnlyField As Boolean
        
        Private returnSearchColumnsField As Boolean
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so the page size is sent only when pageSizeSpecified is
        ''' True. An unset instance sends no pageSize element and does not send 0.
        ''' </summary>
        Private pageSizeField As Integer
        
        Private pageSizeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sets both Booleans to True so that a fresh object matches its DefaultValue(true)
        ''' attributes. XmlSerializer does not run DefaultValue itself; it only uses it to decide
        ''' what to omit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' With this default, a new SearchPreferences sends no bodyFieldsOnly element. Setting
            ' it to False makes it differ from the default, so the element is then written with
            ' false.
            Me.bodyFieldsOnlyField = true
            Me.returnSearchColumnsField = true
        End Sub
        
        ''' <summary>
        ''' XmlSerializer skips this member whenever its value equals the declared default of true.
        ''' On reading, a missing element leaves the constructor's True in place, so the sender and
        ''' receiver agree on the implied value.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property bodyFieldsOnly() As Boolean
            Get
                Return Me.bodyFieldsOnlyField
            End Get
            Set
                Me.bodyFieldsOnlyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as bodyFieldsOnly. Only a False value reaches the XML, and a True value is
        ''' sent by omitting the element.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property returnSearchColumns() As Boolean
            Get
                Return Me.returnSearchColumnsField
            End Get
            Set
                Me.returnSearchColumnsField = value
            End Set
        End Property
        
        Public Property pageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True together with pageSize for the size to be sent. On reading, the
        ''' serializer sets it to True when a pageSize element arrives.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageSizeSpecified() As Boolean
            Get
                Return Me.pageSizeFieldSpecified
            End Get
            Set
                Me.pageSizeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header carrying one applicationId string, with the root element name applicationInfo in the
    ''' messages namespace. When the string is Nothing, the header element is still written with no
    ''' children whenever the header itself is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("applicationInfo", [Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class ApplicationInfo
        Inherits System.Web.Services.Protocols.SoapHeader
        
        Private applicationIdField As String
        
        Public Property applicationId() As String
            Get
                Return Me.applicationIdField
            End Get
            Set
                Me.applicationIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header holding a single partnerId string. It follows the same single-string pattern as
    ''' ApplicationInfo and DocumentInfo, each under its own root element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("partnerInfo", [Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class PartnerInfo
        Inherits System.Web.Services.Protocols.SoapHeader
        
        Private partnerIdField As String
        
        Public Property partnerId() As String
            Get
                Return Me.partnerIdField
            End Get
            Set
                Me.partnerIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for a finished asynchronous call whose Result is a SessionResponse. It derives
    ''' from AsyncCompletedEventArgs, so Error, Cancelled and UserState come from the base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class changePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results of the completed call. Result reads only the first entry.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend restricts construction to this assembly. The base constructor stores the
        ''' exception, the cancellation flag and the user state before the results array is kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SessionResponse
            Get
                ' Throws before any cast is attempted: a TargetInvocationException wrapping Error
                ' when the call failed, or an InvalidOperationException when it was cancelled. A
                ' failed call therefore never reaches the cast.
                Me.RaiseExceptionIfNecessary
                ' Requires results to be non-empty with a SessionResponse, or Nothing, at index 0.
                ' Any other object type makes CType throw an InvalidCastException.
                Return CType(Me.results(0),SessionResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as changePasswordCompletedEventArgs and the same Result type, SessionResponse.
    ''' Only the class name differs, which lets each completion event have its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class changeEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SessionResponse
            Get
                ' Reading Result on a failed or cancelled call throws here. Callers that only want
                ' to detect failure should check Error or Cancelled instead.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SessionResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data whose Result is a WriteResponse rather than a SessionResponse. Error
    ''' handling and the first-entry rule are otherwise identical to the classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WriteResponse
            Get
                ' Rethrows a stored error or a cancellation as an exception before the
                ' WriteResponse cast.
                Me.RaiseExceptionIfNecessary
                ' Expects a WriteResponse, or Nothing, at index 0 of the stored array.
                Return CType(Me.results(0),WriteResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Also returns a WriteResponse, so add and delete completions share a result type but keep
    ''' separate argument classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class deleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WriteResponse
            Get
                ' Because this check runs on every read, each access to Result on a failed call
                ' throws again, not just the first one.
                Me.RaiseExceptionIfNecessary
                ' Reads the same first array entry on every access. Repeated calls return that
                ' same stored object.
                Return CType(Me.results(0),WriteResponse)
            End Get
        End Property
    End Class
    
End Namespace
