' Defines the XML-mapped request objects for searching contact roles, contact categories,
' accounting periods, gift certificates, subsidiaries, bins and items, plus the address filters
' used by subsidiary joins. A record type can have up to three layers. The Advanced class pairs a
' criteria object with a columns row and optional saved-search identifiers. The Search class holds
' the record's own filters in basic and filters on related records in its join properties. The
' Basic class declares one typed search field per filterable attribute. A caller fills a Basic
' object, places it in a Search object, and can wrap that in an Advanced object before the whole
' graph is serialized. All state sits in private backing fields reached through plain get/set
' properties, so nothing is validated or defaulted and any member left unset stays Nothing.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' These attributes map the class for XML and runtime serialization. XmlTypeAttribute places
    ''' its XML type in the accounting lists namespace. DebuggerStepThrough makes the debugger step
    ''' over these accessors. DesignerCategory("code") keeps visual designers from opening it.
    ''' Inheriting SearchRecord lets an instance be passed wherever that base type is accepted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ContactRoleSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter half of the advanced search. It holds a ContactRoleSearch whose basic and join
        ''' criteria decide which roles match. While it is Nothing, XmlSerializer writes no criteria
        ''' element.
        ''' </summary>
        Private criteriaField As ContactRoleSearch
        
        ''' <summary>
        ''' Column half of the advanced search: a ContactRoleSearchRow describing what comes back
        ''' for each match. It is kept apart from criteria so that the filtered fields and the
        ''' returned fields can differ.
        ''' </summary>
        Private columnsField As ContactRoleSearchRow
        
        ''' <summary>
        ''' Identifier of a stored search. Because of the XmlAttributeAttribute on savedSearchId, it
        ''' is written as an attribute of the enclosing element rather than as a child element.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Second, string-typed stored-search identifier, also written as an attribute. The two
        ''' identifier fields are independent, and nothing in this class stops a caller from setting
        ''' both or neither.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ContactRoleSearch
            Get
                ' Returns the stored reference itself, so edits made through the returned object
                ' change this search directly.
                Return Me.criteriaField
            End Get
            Set
                ' Stores the caller's object as given, with no copy and no check. Assigning
                ' Nothing drops the criteria element from the next serialization.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ContactRoleSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Like criteria, the columns row is kept by reference. Sharing one row object
                ' between two searches means a later edit affects both.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' When this is Nothing, XmlSerializer writes no savedSearchId attribute at all,
                ' rather than an attribute with a blank value.
                Return Me.savedSearchIdField
            End Get
            Set
                ' Any string is accepted unchanged; no format or existence check happens here.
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
                ' Same pass-through behaviour as savedSearchId. Renaming this property would
                ' rename the XML attribute, because the attribute carries no explicit name.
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
    Public Class ContactRoleSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the contact role's own fields, typed to a basic class that lives in the
        ''' common platform namespace. Both this field and the join below start as Nothing until a
        ''' caller sets them.
        ''' </summary>
        Private basicField As ContactRoleSearchBasic
        
        ''' <summary>
        ''' Join criteria on a related employee record. Every search class in this file that has a
        ''' userJoin types it as EmployeeSearchBasic, so one employee filter shape is reused
        ''' throughout.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As ContactRoleSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Setting basic replaces the whole filter object; individual filters are changed
                ' on the ContactRoleSearchBasic itself, not through this class.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Assigning Nothing removes the employee join from the XML while leaving basic
                ' untouched.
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
    Public Class ContactRoleSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Each field of this class is one optional filter, and any filter left as Nothing is
        ''' omitted from the XML. This one is a text filter on the role description, a filter that
        ''' ContactCategorySearchBasic does not declare.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' Multi-select filter on external IDs. externalIdString below is a text-typed alternative,
        ''' and this class does not prevent setting both.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' internalId matches against a set of references, while internalIdNumber below holds the
        ''' ID as a SearchLongField for numeric comparison.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter. Leaving it as Nothing omits the element, which differs from sending an
        ''' explicit false.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' Text filter on the role name.
        ''' </summary>
        Private nameField As SearchStringField
        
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
                ' Stores the multi-select filter by reference, so the same SearchMultiSelectField
                ' can be shared between objects and edited from either one.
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
                ' The numeric ID filter is independent of internalId. Setting both sends both to
                ' the service, and this class does not reconcile them.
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
                ' Declaration order of the properties follows the order of the fields above.
                ' Reordering members may change the element order in the serialized XML.
                Me.nameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ContactCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Same shape as ContactRoleSearchAdvanced but typed to contact-category criteria. The
        ''' compiler therefore rejects a role search placed here.
        ''' </summary>
        Private criteriaField As ContactCategorySearch
        
        ''' <summary>
        ''' Contact-category result row. It is independent of criteria and may be left Nothing.
        ''' </summary>
        Private columnsField As ContactCategorySearchRow
        
        ''' <summary>
        ''' Stored-search identifier, written as an XML attribute through the attribute on
        ''' savedSearchId.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' String stored-search identifier, also written as an attribute and not checked against
        ''' savedSearchId.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ContactCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' The assignment keeps the caller's reference; later edits to that
                ' ContactCategorySearch show up in this object.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ContactCategorySearchRow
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
                ' A Nothing value leaves the attribute out of the XML entirely.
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
    Public Class ContactCategorySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Contact-category filters from the common-namespace basic class. The wrapper itself is
        ''' typed to the accounting lists namespace.
        ''' </summary>
        Private basicField As ContactCategorySearchBasic
        
        ''' <summary>
        ''' Employee join, with the same EmployeeSearchBasic type used by the other userJoin
        ''' properties in this file.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As ContactCategorySearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' No validation is done here; any ContactCategorySearchBasic instance, or Nothing,
                ' is accepted.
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
    Public Class ContactCategorySearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Declares the same external-ID, internal-ID, inactive and name filters as
        ''' ContactRoleSearchBasic, but has no description filter and adds the private flag.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Text alternative to the multi-select externalId filter above.
        ''' </summary>
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Numeric ID filter held as a SearchLongField, separate from the internalId reference set.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Tri-state in practice: Nothing omits the filter, while a set SearchBooleanField sends
        ''' whatever value it carries.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Backs the [private] property. The brackets only escape the VB keyword, so XmlSerializer
        ''' still names the element private.
        ''' </summary>
        Private privateField As SearchBooleanField
        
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
        Public Property [private]() As SearchBooleanField
            Get
                ' Getter and setter pass the field through unchanged. No XmlElementAttribute fixes
                ' the element name, so renaming this property would also rename the XML element.
                Return Me.privateField
            End Get
            Set
                Me.privateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class AccountingPeriodSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced wrapper for accounting periods, pairing AccountingPeriodSearch criteria with an
        ''' AccountingPeriodSearchRow.
        ''' </summary>
        Private criteriaField As AccountingPeriodSearch
        
        ''' <summary>
        ''' Result row for periods; like the other columns fields, it is optional and stored by
        ''' reference.
        ''' </summary>
        Private columnsField As AccountingPeriodSearchRow
        
        ''' <summary>
        ''' Stored-search ID, sent as an attribute on the advanced search element.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Script-style stored-search ID, also an attribute and independent of savedSearchId.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As AccountingPeriodSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As AccountingPeriodSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Replacing the row object replaces every column choice at once. Individual
                ' columns are edited on the row itself.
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
    Public Class AccountingPeriodSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Period filters live in the common-namespace AccountingPeriodSearchBasic. This field and
        ''' both join fields below start as Nothing.
        ''' </summary>
        Private basicField As AccountingPeriodSearchBasic
        
        ''' <summary>
        ''' Employee join, the same type as in the contact searches.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' A NoteSearchBasic join, the only notes join among the search classes in this file. Like
        ''' the other joins, it is omitted while Nothing.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic
        
        '''<remarks/>
        Public Property basic() As AccountingPeriodSearchBasic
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
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                ' Setting this join does not touch basic or userJoin; each join is serialized on
                ' its own.
                Me.userNotesJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class GiftCertificateSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced wrapper for gift certificates, typed to GiftCertificateSearch criteria and
        ''' GiftCertificateSearchRow columns.
        ''' </summary>
        Private criteriaField As GiftCertificateSearch
        
        ''' <summary>
        ''' Gift-certificate result row, stored by reference and optional.
        ''' </summary>
        Private columnsField As GiftCertificateSearchRow
        
        ''' <summary>
        ''' Attribute-mapped stored-search ID.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Attribute-mapped script ID for a stored search, not checked against savedSearchId.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As GiftCertificateSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As GiftCertificateSearchRow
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
                ' No check ties the identifier to the criteria. A caller may send both a
                ' stored-search ID and explicit criteria.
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
    Public Class GiftCertificateSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Gift-certificate filters from the common-namespace basic class.
        ''' </summary>
        Private basicField As GiftCertificateSearchBasic
        
        ''' <summary>
        ''' Employee join, shared in type with every other userJoin in this file.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Custom join filters. The XmlElementAttribute on the property writes each array entry as
        ''' a repeated customSearchJoin element directly inside the search element, with no wrapping
        ''' list element. Nothing, or an array with no entries, writes no customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As GiftCertificateSearchBasic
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
                ' Returns the live array, so changing an entry alters this search without calling
                ' the setter. Arrays have a fixed length, so adding a join means assigning a new,
                ' longer array.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Keeps the caller's array reference; later writes into that array by the caller
                ' are seen here too.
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
    Public Class GiftCertificateSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Amount filters. amountAvailableBilled, amountRemaining and originalAmount all use
        ''' SearchDoubleField, so amounts are held as floating-point search values.
        ''' </summary>
        Private amountAvailableBilledField As SearchDoubleField
        
        Private amountRemainingField As SearchDoubleField
        
        ''' <summary>
        ''' createdDate, expirationDate and purchaseDate are the three date filters, all typed
        ''' SearchDateField.
        ''' </summary>
        Private createdDateField As SearchDateField
        
        ''' <summary>
        ''' Text filter on the email value.
        ''' </summary>
        Private emailField As SearchStringField
        
        Private expirationDateField As SearchDateField
        
        ''' <summary>
        ''' Text filter on the certificate code.
        ''' </summary>
        Private giftCertCodeField As SearchStringField
        
        ''' <summary>
        ''' incomeAccount and liabilityAccount are both multi-select filters, each matched against
        ''' its own set of references.
        ''' </summary>
        Private incomeAccountField As SearchMultiSelectField
        
        ''' <summary>
        ''' This basic declares no externalId filters, so gift certificates are filtered by
        ''' internalId or internalIdNumber only.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Named isActive here, while the two contact basics declare isInactive. The serialized
        ''' element names differ accordingly.
        ''' </summary>
        Private isActiveField As SearchBooleanField
        
        ''' <summary>
        ''' Multi-select filter on the related item.
        ''' </summary>
        Private itemField As SearchMultiSelectField
        
        Private liabilityAccountField As SearchMultiSelectField
        
        ''' <summary>
        ''' Text filter on the message.
        ''' </summary>
        Private messageField As SearchStringField
        
        ''' <summary>
        ''' Text filter on the name.
        ''' </summary>
        Private nameField As SearchStringField
        
        Private originalAmountField As SearchDoubleField
        
        Private purchaseDateField As SearchDateField
        
        ''' <summary>
        ''' Text filter on the sender.
        ''' </summary>
        Private senderField As SearchStringField
        
        ''' <summary>
        ''' Custom-field filters. The XmlArrayItemAttribute on customFieldList writes a
        ''' customFieldList wrapper element whose children are customField elements in the core
        ''' namespace. IsNullable false means a Nothing entry gets no xsi:nil element.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property amountAvailableBilled() As SearchDoubleField
            Get
                Return Me.amountAvailableBilledField
            End Get
            Set
                ' Each filter setter is independent. Setting amountRemaining does not clear or
                ' adjust originalAmount or any other amount filter.
                Me.amountAvailableBilledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amountRemaining() As SearchDoubleField
            Get
                Return Me.amountRemainingField
            End Get
            Set
                Me.amountRemainingField = value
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
        Public Property email() As SearchStringField
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expirationDate() As SearchDateField
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property giftCertCode() As SearchStringField
            Get
                Return Me.giftCertCodeField
            End Get
            Set
                ' Stores the code filter by reference, with no trimming or case handling here.
                Me.giftCertCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property incomeAccount() As SearchMultiSelectField
            Get
                Return Me.incomeAccountField
            End Get
            Set
                Me.incomeAccountField = value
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
        Public Property isActive() As SearchBooleanField
            Get
                Return Me.isActiveField
            End Get
            Set
                ' Assigning Nothing removes the isActive filter instead of sending false.
                Me.isActiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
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
        Public Property message() As SearchStringField
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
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
        Public Property originalAmount() As SearchDoubleField
            Get
                Return Me.originalAmountField
            End Get
            Set
                Me.originalAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property purchaseDate() As SearchDateField
            Get
                Return Me.purchaseDateField
            End Get
            Set
                Me.purchaseDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sender() As SearchStringField
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' The live array is returned, so edits to its entries change the filters sent on
                ' the next serialization.
                Return Me.customFieldListField
            End Get
            Set
                ' Keeps the assigned array as is; a Nothing array leaves out the customFieldList
                ' wrapper element.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class SubsidiarySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced wrapper for subsidiaries, typed to SubsidiarySearch criteria and
        ''' SubsidiarySearchRow columns.
        ''' </summary>
        Private criteriaField As SubsidiarySearch
        
        ''' <summary>
        ''' Subsidiary result row, optional and kept by reference.
        ''' </summary>
        Private columnsField As SubsidiarySearchRow
        
        ''' <summary>
        ''' Stored-search ID, serialized as an attribute.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Script ID for a stored search, also an attribute.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As SubsidiarySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As SubsidiarySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Replaces the whole row; there is no merge with a previously assigned row.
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
    Public Class SubsidiarySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Subsidiary filters. Of the search classes in this file, SubsidiarySearch declares the
        ''' most joins: three address joins, one account join, the employee join and the custom
        ''' joins.
        ''' </summary>
        Private basicField As SubsidiarySearchBasic
        
        ''' <summary>
        ''' addressJoin, returnAddressJoin and shippingAddressJoin all use AddressSearchBasic. Each
        ''' is set on its own, and placing one instance in two of them serializes the same filters
        ''' twice.
        ''' </summary>
        Private addressJoinField As AddressSearchBasic
        
        ''' <summary>
        ''' The only AccountSearchBasic join in this file.
        ''' </summary>
        Private defaultAdvanceToApplyAccountJoinField As AccountSearchBasic
        
        ''' <summary>
        ''' Second AddressSearchBasic join, independent of addressJoin.
        ''' </summary>
        Private returnAddressJoinField As AddressSearchBasic
        
        ''' <summary>
        ''' Third AddressSearchBasic join, filled the same way as the other two.
        ''' </summary>
        Private shippingAddressJoinField As AddressSearchBasic
        
        ''' <summary>
        ''' Employee join, the same shape as in the other searches.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Custom joins, written as repeated customSearchJoin elements with no wrapper element, as
        ''' in GiftCertificateSearch.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As SubsidiarySearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property addressJoin() As AddressSearchBasic
            Get
                Return Me.addressJoinField
            End Get
            Set
                Me.addressJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property defaultAdvanceToApplyAccountJoin() As AccountSearchBasic
            Get
                Return Me.defaultAdvanceToApplyAccountJoinField
            End Get
            Set
                ' Stores the account filter by reference. Nothing omits this join.
                Me.defaultAdvanceToApplyAccountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property returnAddressJoin() As AddressSearchBasic
            Get
                Return Me.returnAddressJoinField
            End Get
            Set
                Me.returnAddressJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shippingAddressJoin() As AddressSearchBasic
            Get
                Return Me.shippingAddressJoinField
            End Get
            Set
                Me.shippingAddressJoinField = value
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
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replacing the array discards every previous custom join in one step.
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
    Public Class AddressSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Address filters used by the three subsidiary address joins. Like the other basics, the
        ''' type lives in the common platform namespace.
        ''' </summary>
        Private addressField As SearchStringField
        
        ''' <summary>
        ''' address1, address2 and address3 are separate text filters, one per address line.
        ''' </summary>
        Private address1Field As SearchStringField
        
        Private address2Field As SearchStringField
        
        Private address3Field As SearchStringField
        
        ''' <summary>
        ''' Text filter on the addressee.
        ''' </summary>
        Private addresseeField As SearchStringField
        
        ''' <summary>
        ''' Text filter on the attention line.
        ''' </summary>
        Private attentionField As SearchStringField
        
        ''' <summary>
        ''' Text filter on the city.
        ''' </summary>
        Private cityField As SearchStringField
        
        ''' <summary>
        ''' The only SearchEnumMultiSelectField in this file. It matches against a set of enumerated
        ''' values, while countryCode below is a plain text filter.
        ''' </summary>
        Private countryField As SearchEnumMultiSelectField
        
        Private countryCodeField As SearchStringField
        
        ''' <summary>
        ''' externalId as a multi-select set, with externalIdString below as the text form.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' internalId as a reference set, with internalIdNumber below as a long-typed filter.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Backs the [override] property. The brackets only escape the VB keyword, so the XML
        ''' element is still named override.
        ''' </summary>
        Private overrideField As SearchBooleanField
        
        ''' <summary>
        ''' Text filter on the phone number.
        ''' </summary>
        Private phoneField As SearchStringField
        
        ''' <summary>
        ''' state is typed SearchStringField, a text match rather than an enumerated one like
        ''' country.
        ''' </summary>
        Private stateField As SearchStringField
        
        ''' <summary>
        ''' Text filter on the zip value.
        ''' </summary>
        Private zipField As SearchStringField
        
        ''' <summary>
        ''' Custom-field filters, mapped through customFieldList to core-namespace customField
        ''' items.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property address() As SearchStringField
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property address1() As SearchStringField
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property address2() As SearchStringField
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property address3() As SearchStringField
            Get
                Return Me.address3Field
            End Get
            Set
                Me.address3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property addressee() As SearchStringField
            Get
                Return Me.addresseeField
            End Get
            Set
                Me.addresseeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property attention() As SearchStringField
            Get
                Return Me.attentionField
            End Get
            Set
                Me.attentionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property city() As SearchStringField
            Get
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
                ' Stores the enum filter as given, with no check that the values it carries are
                ' valid.
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property countryCode() As SearchStringField
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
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
        Public Property [override]() As SearchBooleanField
            Get
                Return Me.overrideField
            End Get
            Set
                ' Assigning Nothing omits the override filter rather than sending false.
                Me.overrideField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property phone() As SearchStringField
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property state() As SearchStringField
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property zip() As SearchStringField
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2025_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' Returns the live array, so entry edits take effect on the next serialization.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class BinSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced wrapper for bins, typed to BinSearch criteria and BinSearchRow columns.
        ''' </summary>
        Private criteriaField As BinSearch
        
        ''' <summary>
        ''' Bin result row, optional and kept by reference.
        ''' </summary>
        Private columnsField As BinSearchRow
        
        ''' <summary>
        ''' Stored-search ID, sent as an attribute.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Script ID for a stored search, sent as an attribute and not cross-checked.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As BinSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' No copy is made; the caller's BinSearch stays shared with this object.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As BinSearchRow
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
    Public Class BinSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Bin filters from BinSearchBasic.
        ''' </summary>
        Private basicField As BinSearchBasic
        
        ''' <summary>
        ''' Employee join, the same type used by the other userJoin properties.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Custom joins, written as repeated customSearchJoin elements directly inside the bin
        ''' search.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As BinSearchBasic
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
                ' Returns the live array; its fixed length means new joins need a replacement
                ' array.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ItemSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Advanced wrapper for items, pairing ItemSearch criteria with ItemSearchRow columns in
        ''' the same four-member shape as the other Advanced classes.
        ''' </summary>
        Private criteriaField As ItemSearch
        
        ''' <summary>
        ''' Item result row, stored by reference; Nothing omits the columns element.
        ''' </summary>
        Private columnsField As ItemSearchRow
        
        ''' <summary>
        ''' Stored-search ID, written as an XML attribute of the item advanced search.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Script ID for a stored search, also an attribute and independent of savedSearchId.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ItemSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Any ItemSearch, or Nothing, is accepted without validation.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ItemSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Replacing the row drops all earlier column choices.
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
                ' Stores the ID string as given; Nothing leaves the attribute out.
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
                ' Pass-through setter. As with savedSearchId, a Nothing value omits the attribute
                ' from the serialized element.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
End Namespace
