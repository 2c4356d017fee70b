Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'Search types of the NetSuite web-reference proxy that the other Reference files name.
Namespace com.netsuite.webservices

    ''' <summary>
    ''' Base of every search. XmlInclude lists the searches this program sends.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSearch)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class SearchRecord
    End Class

    ''' <summary>
    ''' Abstract layer between SearchRecord and the concrete criteria classes such as
    ''' TransactionSearchBasic and ItemSearchBasic. It adds no members, so what it contributes is
    ''' its place in the hierarchy and the core-namespace XML type name. Because it is MustInherit,
    ''' a criteria object has to be built from one of its subclasses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class SearchRecordBasic
        Inherits SearchRecord
    End Class

    ''' <summary>
    ''' Abstract base for result rows, typed in the core namespace. Unlike SearchRecord it carries
    ''' no XmlInclude list and no members, so it names none of the row classes below, and the row
    ''' subclasses declared in this file add nothing to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class SearchRow
    End Class

    ''' <summary>
    ''' Transaction criteria; basic holds the body fields, such as the PO number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TransactionSearch
        Inherits SearchRecord

        ''' <summary>
        ''' Holds the body-field criteria and stays Nothing until basic is set. While it is Nothing,
        ''' the serializer leaves the basic element out of the request, so a TransactionSearch built
        ''' without it carries no body criteria.
        ''' </summary>
        Private basicField As TransactionSearchBasic

        ''' <summary>
        ''' Passes straight through to basicField with no checks. The basic element takes the sales
        ''' namespace of this class, while the object inside it is typed TransactionSearchBasic in
        ''' the common namespace. Because the declared type is exactly TransactionSearchBasic, an
        ''' instance of that class is written without an xsi:type override.
        ''' </summary>
        Public Property basic() As TransactionSearchBasic
            Get
                ' Returns the stored reference itself rather than a copy, so edits made through
                ' the returned object change this search directly.
                Return Me.basicField
            End Get
            Set
                ' Stores the caller's reference without copying it. Assigning Nothing removes the
                ' criteria from the next serialization of this search.
                Me.basicField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' poAsText matches the PO/Check Number of a transaction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TransactionSearchBasic
        Inherits SearchRecordBasic

        ''' <summary>
        ''' Backing store for the PO criterion. It is Nothing by default, and in that state the
        ''' poAsText element is left out of the XML.
        ''' </summary>
        Private poAsTextField As SearchStringField

        ''' <summary>
        ''' Exposes poAsTextField unchanged. To filter on a PO number, a caller sets a
        ''' SearchStringField here and then assigns this object to TransactionSearch.basic, which
        ''' produces the nesting TransactionSearch, basic, poAsText in the request. If either link
        ''' is left Nothing, the PO condition is dropped.
        ''' </summary>
        Public Property poAsText() As SearchStringField
            Get
                ' Hands back the same SearchStringField instance that was stored, so later edits
                ' to it affect this criteria object.
                Return Me.poAsTextField
            End Get
            Set
                ' Keeps the reference as given, with no validation. Passing Nothing clears the PO
                ' condition from the next request.
                Me.poAsTextField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' itemId matches an item's Name/Number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ItemSearchBasic
        Inherits SearchRecordBasic

        ''' <summary>
        ''' Backing store for the item Name/Number criterion. Left as Nothing, it contributes no
        ''' itemId element to the serialized search.
        ''' </summary>
        Private itemIdField As SearchStringField

        ''' <summary>
        ''' Exposes itemIdField unchanged, and the element is written in the common namespace
        ''' declared on this class. Setting a SearchStringField here is the one condition this
        ''' criteria class can express, because it declares no other members.
        ''' </summary>
        Public Property itemId() As SearchStringField
            Get
                ' Returns the stored instance rather than a copy, so the caller and this object
                ' share one SearchStringField.
                Return Me.itemIdField
            End Get
            Set
                ' Stores the given reference directly. Assigning Nothing removes the itemId
                ' condition from the request.
                Me.itemIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Concrete criteria type under SearchRecordBasic with no members. Serializing an instance
    ''' produces an element in the common namespace with no child conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AccountSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Standalone row-detail type that inherits from neither SearchRow nor SearchRecordBasic. With
    ''' no members, it reads back as an empty object, and the XmlSerializer skips by default any
    ''' child elements the response puts inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AccountSearchRowBasic
    End Class

    ''' <summary>
    ''' Derives from SearchRecordBasic but declares no fields, so a request built from it holds only
    ''' its common-namespace type information and no conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AccountingPeriodSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row type under SearchRow that is typed in the accounting lists namespace rather than the
    ''' core namespace of its base. It adds no members, so deserializing one keeps none of the row's
    ''' values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class AccountingPeriodSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Concrete SearchRecord subclass typed in the sales transactions namespace, the same namespace
    ''' as TransactionSearch. Unlike TransactionSearch, it has no basic member and is not among the
    ''' types that SearchRecord's XmlInclude names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class AccountingTransactionSearch
        Inherits SearchRecord
    End Class

    ''' <summary>
    ''' Empty SearchRow subclass in the sales transactions namespace. Any values in a matching
    ''' response row are dropped on reading, because there is no member to receive them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class AccountingTransactionSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Plain class with no base and no members, typed in the common namespace. It sits outside both
    ''' the SearchRow and SearchRecordBasic hierarchies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AddressSearchRowBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail type with no base class. Because it has no members, its
    ''' serialized form is an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AssemblyItemBomSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass with no fields of its own. Built as criteria, it can carry no
    ''' condition values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class BillingAccountSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Criteria class in the common namespace that inherits SearchRecordBasic and adds nothing. An
    ''' instance serializes without child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class BillingScheduleSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Member-less subclass of SearchRecordBasic. It has a matching row-detail class,
    ''' BinSearchRowBasic, but the two share no base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class BinSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail counterpart of BinSearchBasic. It does not inherit SearchRow, so it can fill
    ''' neither a SearchRow-typed nor a SearchRecordBasic-typed member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class BinSearchRowBasic
    End Class

    ''' <summary>
    ''' Inherits SearchRecordBasic without adding members. Its serialized criteria therefore contain
    ''' only the element itself in the common namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class BomRevisionComponentSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass in the accounting lists namespace with no members. A response row read
    ''' into it keeps no field values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class BomRevisionSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Another empty SearchRow subclass typed in the accounting lists namespace. Because SearchRow
    ''' has no XmlInclude entries, this class gets no registration through that base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class BomSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Row-detail class with no base and no members, typed in the common namespace. Reading a
    ''' response into it produces an object with nothing to inspect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class BudgetSearchRowBasic
    End Class

    ''' <summary>
    ''' Concrete SearchRecordBasic subclass without fields. As criteria it adds no conditions to a
    ''' request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CalendarEventSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail companion of CalendarEventSearchBasic, with no shared base type. It declares
    ''' nothing, so any elements inside it are skipped on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CalendarEventSearchRowBasic
    End Class

    ''' <summary>
    ''' Empty criteria subclass of SearchRecordBasic in the common namespace. It is paired with
    ''' CampaignSearchRowBasic by name only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CampaignSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Stands alone in the common namespace with no members. It is not a SearchRow, so it cannot
    ''' stand in for one where that type is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CampaignSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass that declares nothing. The serializer writes it as an element
    ''' with no content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ChargeSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail type with no base or fields. Response content placed in it is
    ''' not retained.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ChargeSearchRowBasic
    End Class

    ''' <summary>
    ''' Criteria class inheriting SearchRecordBasic with no members of its own. It can be
    ''' instantiated, unlike its abstract base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ClassificationSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Empty row-detail class outside the SearchRow hierarchy. Its XML type name lives in the
    ''' common namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ClassificationSearchRowBasic
    End Class

    ''' <summary>
    ''' Concrete SearchRecord subclass, but typed in the accounting lists namespace rather than the
    ''' transactions namespaces used by TransactionSearch. It has no members and does not appear in
    ''' SearchRecord's XmlInclude list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ConsolidatedExchangeRateSearch
        Inherits SearchRecord
    End Class

    ''' <summary>
    ''' SearchRow subclass in the accounting lists namespace. With no members, a deserialized
    ''' instance holds no values from the row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ConsolidatedExchangeRateSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Empty row class inheriting SearchRow, typed in the accounting lists namespace. Nothing it
    ''' receives is kept after reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ContactCategorySearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Accounting-lists-namespace SearchRow subclass that declares no fields. Its only contribution
    ''' is its type name for serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ContactRoleSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Criteria type under SearchRecordBasic with no fields. Sent as-is, it carries no conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ContactSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass typed in the relationships lists namespace, which differs from the
    ''' accounting namespace used by most other row classes here. It has no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2025_2.lists.webservices.netsuite.com")>  _
    Public Class ContactSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Member-less SearchRecordBasic subclass in the common namespace. It pairs by name with
    ''' CostCategorySearchRow, which uses the accounting lists namespace instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CostCategorySearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass with no fields, in the accounting lists namespace. Any row values in a
    ''' response are dropped on reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class CostCategorySearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Row-detail type with no base class and no members. Its serialized form is empty apart from
    ''' the element itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CouponCodeSearchRowBasic
    End Class

    ''' <summary>
    ''' Standalone common-namespace class without fields. It cannot be used where a SearchRow or
    ''' SearchRecordBasic is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CustomListSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass declaring nothing. As criteria, it yields an element with no
    ''' child conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail class for custom records, with no base and no members. Reading a response into it
    ''' keeps nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchRowBasic
    End Class

    ''' <summary>
    ''' Typed in the core namespace, like SearchRecord and SearchRow, but derived from neither.
    ''' Having no members, it serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CustomSearchJoin
    End Class

    ''' <summary>
    ''' Common-namespace class with no base and no fields. Its instances have no state to set or
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CustomSearchRowBasic
    End Class

    ''' <summary>
    ''' Empty criteria subclass of SearchRecordBasic. It adds no members, so it expresses no
    ''' conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CustomerSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail companion of CustomerSearchBasic, outside the SearchRow hierarchy. With no
    ''' members, content read into it is discarded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class CustomerSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass without fields in the common namespace. Its instances serialize
    ''' without children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class DepartmentSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail class with no base or members. It is linked to DepartmentSearchBasic only by
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class DepartmentSearchRowBasic
    End Class

    ''' <summary>
    ''' Inherits SearchRecordBasic and declares nothing further. The serializer emits only its
    ''' element and type information.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class EmployeeSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass in the employees lists namespace, a namespace no other class in this file
    ''' uses. It has no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.lists.webservices.netsuite.com")>  _
    Public Class EmployeeSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Common-namespace row-detail type that does not inherit EmployeeSearchRow or SearchRow. It
    ''' has no fields to carry row values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class EmployeeSearchRowBasic
    End Class

    ''' <summary>
    ''' Member-less criteria class derived from SearchRecordBasic. Used as criteria, it adds nothing
    ''' to the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class EntitySearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Standalone row-detail class without members. Its serialized form carries no values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class EntitySearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass in the common namespace with no declared fields. An instance
    ''' cannot express any condition.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class EntityTaxRegistrationSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Empty SearchRecordBasic subclass. It pairs with FileSearchRowBasic by name, but the two
    ''' share no base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class FileSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail type with no base class. Elements inside it in a response are
    ''' skipped on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class FileSearchRowBasic
    End Class

    ''' <summary>
    ''' Row-detail class with no fields and no base, typed in the common namespace. It exists as a
    ''' standalone serializable type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class FolderSearchRowBasic
    End Class

    ''' <summary>
    ''' Standalone member-less class in the common namespace. It fills neither SearchRow-typed nor
    ''' SearchRecordBasic-typed members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class GiftCertificateSearchRowBasic
    End Class

    ''' <summary>
    ''' Row-detail type without members or base class. Reading a response into it yields an object
    ''' with no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class HcmJobSearchRowBasic
    End Class

    ''' <summary>
    ''' Concrete SearchRecord subclass in the purchases transactions namespace, distinct from the
    ''' sales namespace of TransactionSearch. It has no members and is not named by SearchRecord's
    ''' XmlInclude.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class InboundShipmentSearch
        Inherits SearchRecord
    End Class

    ''' <summary>
    ''' SearchRow subclass sharing the purchases transactions namespace with InboundShipmentSearch.
    ''' It declares no fields, so row values are not kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class InboundShipmentSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Common-namespace row-detail class with no base and no members. It serializes as an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryDetailSearchRowBasic
    End Class

    ''' <summary>
    ''' Row-detail type that derives from nothing and declares nothing. Any response content inside
    ''' it is skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberBinSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass without fields. It pairs with InventoryNumberSearchRowBasic by
    ''' name only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Standalone row-detail class in the common namespace. It has no members, so it carries no
    ''' values either way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberSearchRowBasic
    End Class

    ''' <summary>
    ''' Member-less common-namespace class outside both search hierarchies. Its instances hold no
    ''' state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ItemBinNumberSearchRowBasic
    End Class

    ''' <summary>
    ''' Criteria subclass of SearchRecordBasic adding no fields. It serializes to an element with no
    ''' conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ItemRevisionSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail class with no base or members. It shares only a name stem with
    ''' ItemRevisionSearchBasic.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ItemRevisionSearchRowBasic
    End Class

    ''' <summary>
    ''' Row-detail counterpart of ItemSearchBasic, but with no base class and no itemId or other
    ''' member. So, unlike ItemSearchBasic, it can carry no item values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ItemSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass in the common namespace with nothing declared. Sent as criteria,
    ''' it carries no conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class JobSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Standalone row-detail type with no fields. Response values placed in it are not retained.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class JobSearchRowBasic
    End Class

    ''' <summary>
    ''' Empty SearchRecordBasic subclass. An instance is valid wherever a SearchRecordBasic is
    ''' declared, but it adds no conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class LocationSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail class without base or members. It serializes as an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class LocationSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass in the accounting lists namespace with no members. Reading a row into it
    ''' keeps no values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class MerchandiseHierarchyNodeSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Row-detail type with no base class, typed in the common namespace. Unlike
    ''' MerchandiseHierarchyNodeSearchRow, it is not a SearchRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class MerchandiseHierarchyNodeSearchRowBasic
    End Class

    ''' <summary>
    ''' Member-less SearchRecordBasic subclass. Its criteria XML has no child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class MessageSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass in the communication general namespace, a namespace used by no other
    ''' class here. It declares no fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2025_2.general.webservices.netsuite.com")>  _
    Public Class MessageSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Standalone common-namespace row-detail class. It has no link to MessageSearchRow beyond its
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class MessageSearchRowBasic
    End Class

    ''' <summary>
    ''' Criteria class inheriting SearchRecordBasic with no additions. Sent as-is, it carries no
    ''' conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class MseSubsidiarySearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass with no declared members in the common namespace. It serializes
    ''' without content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class NoteSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail type with no base or fields. Response values inside it are dropped on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class NoteSearchRowBasic
    End Class

    ''' <summary>
    ''' Empty criteria subclass of SearchRecordBasic. An instance cannot carry any search condition.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class OpportunitySearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass that declares nothing. It pairs with
    ''' OriginatingLeadSearchRowBasic by name only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class OriginatingLeadSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail class without members. It is outside the SearchRow hierarchy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class OriginatingLeadSearchRowBasic
    End Class

    ''' <summary>
    ''' Member-less SearchRecordBasic subclass in the common namespace. Its serialized form has no
    ''' child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PartnerSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Criteria class under SearchRecordBasic with no fields. It carries no conditions when sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PaycheckSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Standalone row-detail type with no base class. With no members, nothing read into it is
    ''' kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PaycheckSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass in the accounting lists namespace that adds no members. A deserialized
    ''' instance holds no values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class PaymentInstrumentSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Another member-less SearchRow subclass in the accounting lists namespace. Its type name is
    ''' the only thing it contributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class PaymentOptionSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Row-detail class with no base or fields, typed in the common namespace. It serializes as an
    ''' empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PayrollItemSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass with nothing declared. Used as criteria, it produces no
    ''' conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PhoneCallSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail type outside both hierarchies. It has no members to receive row
    ''' data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PhoneCallSearchRowBasic
    End Class

    ''' <summary>
    ''' Empty SearchRecordBasic subclass. An instance serializes as an element with no content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PricingSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Standalone row-detail class without members. Response content inside it is skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PricingSearchRowBasic
    End Class

    ''' <summary>
    ''' Criteria subclass of SearchRecordBasic declaring no fields. It can be created but carries no
    ''' conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ProjectTaskAssignmentSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail type with no base class and no members in the common namespace. It holds no
    ''' state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ProjectTaskAssignmentSearchRowBasic
    End Class

    ''' <summary>
    ''' Member-less SearchRecordBasic subclass. It is paired with ProjectTaskSearchRowBasic by name
    ''' only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ProjectTaskSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail class without fields. It cannot be used where a SearchRow is
    ''' declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ProjectTaskSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass adding no members. Its criteria XML carries no conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Standalone row-detail type with no base or members. It serializes empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearchRowBasic
    End Class

    ''' <summary>
    ''' Criteria class under SearchRecordBasic with no fields in the common namespace. It expresses
    ''' no conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ResourceAllocationSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail class with no base class or members. Any values inside it in a response are not
    ''' kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class ResourceAllocationSearchRowBasic
    End Class

    ''' <summary>
    ''' Empty subclass of SearchRecordBasic. It pairs with RevRecTemplateSearchRowBasic by name
    ''' only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class RevRecTemplateSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail type declaring nothing. It stands outside the SearchRow
    ''' hierarchy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class RevRecTemplateSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass in the accounting lists namespace with no members. Reading a row into it
    ''' keeps nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class SalesTaxItemSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Core-namespace field type with no members, unlike the SearchStringField used by the criteria
    ''' classes above. It can carry no value or operator, so it expresses no boolean condition.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SearchBooleanField
    End Class

    ''' <summary>
    ''' Core-namespace class with no members and no base. An instance serializes without content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SearchCustomField
    End Class

    ''' <summary>
    ''' Member-less core-namespace class. Holding no number or operator, it cannot express a numeric
    ''' condition on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SearchDoubleField
    End Class

    ''' <summary>
    ''' Core-namespace type with no fields. Like the other field classes here except
    ''' SearchStringField, it serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SearchLongField
    End Class

    ''' <summary>
    ''' Empty core-namespace class with no list of values. It cannot describe a selection condition.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SearchMultiSelectField
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass with no declared fields. Its criteria carry no conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SiteCategorySearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Standalone common-namespace row-detail class. With no members, it holds no response values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SiteCategorySearchRowBasic
    End Class

    ''' <summary>
    ''' Member-less criteria subclass of SearchRecordBasic. It pairs by name with
    ''' SubsidiarySearchRow, which uses the accounting namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SubsidiarySearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass in the accounting lists namespace declaring nothing. Row values read into
    ''' it are discarded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class SubsidiarySearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Criteria class inheriting SearchRecordBasic with no fields. It serializes without child
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SupportCaseSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail type with no base or members in the common namespace. It is not interchangeable
    ''' with a SearchRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SupportCaseSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass with nothing added. As criteria, it carries no conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TaskSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail class with no base and no fields. It serializes as an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TaskSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass in the accounting lists namespace without members. It keeps no values
    ''' from a response row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class TaxGroupSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Another accounting-namespace SearchRow subclass with no fields. Only its type name affects
    ''' serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class TaxTypeSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Member-less SearchRecordBasic subclass in the common namespace. Its instances carry no
    ''' conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TimeBillSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Row-detail class outside both hierarchies, with no members. Content placed inside it in a
    ''' response is dropped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TimeBillSearchRowBasic
    End Class

    ''' <summary>
    ''' Concrete SearchRecord subclass typed in the employees transactions namespace. It has no
    ''' members, so unlike TransactionSearch it cannot hold a basic criteria object, and
    ''' SearchRecord's XmlInclude does not name it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeEntrySearch
        Inherits SearchRecord
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass with no fields. It shares a name stem with TimeEntrySearch but is
    ''' not referenced by it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TimeEntrySearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass in the employees transactions namespace, matching TimeEntrySearch. It
    ''' declares no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeEntrySearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Common-namespace row-detail type with no base class. It is separate from TimeEntrySearchRow
    ''' despite the shared name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TimeEntrySearchRowBasic
    End Class

    ''' <summary>
    ''' Standalone row-detail class without members. It serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TimeSheetSearchRowBasic
    End Class

    ''' <summary>
    ''' Row-detail counterpart of TransactionSearchBasic, but with no base class and no poAsText or
    ''' other member. As a result, transaction row values read into it are not kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class TransactionSearchRowBasic
    End Class

    ''' <summary>
    ''' SearchRecordBasic subclass declaring nothing, in the common namespace. Used as criteria, it
    ''' carries no conditions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class UsageSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' SearchRow subclass typed in the sales transactions namespace, like TransactionSearch. It has
    ''' no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class UsageSearchRow
        Inherits SearchRow
    End Class

    ''' <summary>
    ''' Member-less criteria subclass of SearchRecordBasic. An instance serializes with no child
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class VendorSearchBasic
        Inherits SearchRecordBasic
    End Class

    ''' <summary>
    ''' Common-namespace row-detail class with no base and no fields, closing the namespace block.
    ''' It holds no response data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2025_2.platform.webservices.netsuite.com")>  _
    Public Class VendorSearchRowBasic
    End Class
End Namespace
