Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'Record and response types of the NetSuite web-reference proxy.
Namespace com.netsuite.webservices

    ''' <summary>
    ''' Base of every record. XmlInclude lists the records this program reads and writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Estimate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryItem)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class Record
    End Class

    ''' <summary>
    ''' It is MustInherit and has no XmlInclude, so the serializer here knows no concrete type to
    ''' build for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class CustomFieldRef
    End Class

    ''' <summary>
    ''' A sales order as search results return it; only its internal id is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class SalesOrder
        Inherits Record

        ''' <summary>
        ''' This holds the record's id as text, and Nothing when the response leaves the attribute
        ''' out.
        ''' </summary>
        Private internalIdField As String

        ''' <summary>
        ''' XmlAttribute makes internalId an attribute of the record element, not a child element.
        ''' Other fields the response holds for the order have no property here and are skipped when
        ''' it is read.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' It wraps the order's lines, and the only line type it uses is SalesOrderItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class SalesOrderItemList

        Private itemField() As SalesOrderItem

        ''' <summary>
        ''' With XmlElement("item") the array is written flat, one &lt;item&gt; element per entry
        ''' with no wrapper. A Nothing or empty array writes no item elements, and reading zero
        ''' items leaves the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SalesOrderItem()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The class has no members, so each line reads as an empty object. XmlSerializer skips the
    ''' child elements it cannot map and does not throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class SalesOrderItem
    End Class

    ''' <summary>
    ''' A quote. tranDate is sent only while tranDateSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class Estimate
        Inherits Record

        Private customFormField As RecordRef
        ''' <summary>
        ''' A Date field always holds some value, so the flag below decides whether the date is
        ''' written at all.
        ''' </summary>
        Private tranDateField As Date
        ''' <summary>
        ''' XmlSerializer pairs a property named tranDateSpecified with tranDate. If a caller sets
        ''' tranDate but leaves the flag False, no tranDate element is sent.
        ''' </summary>
        Private tranDateSpecifiedField As Boolean
        Private otherRefNumField As String
        Private salesRepField As RecordRef
        Private departmentField As RecordRef
        Private itemListField As EstimateItemList

        ''' <summary>
        ''' A RecordRef left as Nothing writes no customForm element. The same holds for salesRep,
        ''' department and itemList.
        ''' </summary>
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property

        ''' <summary>
        ''' On reading, the serializer sets tranDateSpecified to True only when a tranDate element
        ''' was present.
        ''' </summary>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                Me.tranDateField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag from being written as an element of its own; it only steers
        ''' whether tranDate goes out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateSpecifiedField
            End Get
            Set
                Me.tranDateSpecifiedField = value
            End Set
        End Property

        ''' <summary>
        ''' The text is sent exactly as set, and Nothing omits the element.
        ''' </summary>
        Public Property otherRefNum() As String
            Get
                Return Me.otherRefNumField
            End Get
            Set
                Me.otherRefNumField = value
            End Set
        End Property

        Public Property salesRep() As RecordRef
            Get
                Return Me.salesRepField
            End Get
            Set
                Me.salesRepField = value
            End Set
        End Property

        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property

        ''' <summary>
        ''' The item lines go inside an itemList element whose children are the flat item entries of
        ''' EstimateItemList.
        ''' </summary>
        Public Property itemList() As EstimateItemList
            Get
                Return Me.itemListField
            End Get
            Set
                Me.itemListField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class EstimateItemList

        Private itemField() As EstimateItem

        ''' <summary>
        ''' Each EstimateItem becomes its own &lt;item&gt; element in array order, so line order on
        ''' the quote follows index order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As EstimateItem()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One quote line. quantity is sent only while quantitySpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class EstimateItem

        Private itemField As RecordRef
        ''' <summary>
        ''' quantity is a Double, so a line with quantitySpecified left False sends no quantity
        ''' element, whatever number the field holds.
        ''' </summary>
        Private quantityField As Double
        Private quantitySpecifiedField As Boolean
        Private descriptionField As String
        Private priceField As RecordRef
        ''' <summary>
        ''' rate is a String, so the serializer sends its text as is and does no numeric formatting.
        ''' A value like "12.50" goes out exactly so.
        ''' </summary>
        Private rateField As String
        Private taxCodeField As RecordRef

        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting quantity to 0 with quantitySpecified True sends an explicit 0. With the flag
        ''' False, nothing is sent.
        ''' </summary>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        ''' <summary>
        ''' It is hidden from the XML and works only as the on/off switch for quantity, both when
        ''' writing and when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantitySpecifiedField
            End Get
            Set
                Me.quantitySpecifiedField = value
            End Set
        End Property

        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' price and rate are separate fields: price is a reference, and rate is free text.
        ''' </summary>
        Public Property price() As RecordRef
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property

        Public Property rate() As String
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property

        Public Property taxCode() As RecordRef
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An inventory item: its Name/Number and the class, department, GL accounts and tax code it is created with.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2025_2.lists.webservices.netsuite.com")>  _
    Public Class InventoryItem
        Inherits Record

        ''' <summary>
        ''' itemId is a plain string element. The other item fields are references, except
        ''' internalId.
        ''' </summary>
        Private itemIdField As String
        Private classField As RecordRef
        Private departmentField As RecordRef
        Private cogsAccountField As RecordRef
        Private assetAccountField As RecordRef
        Private incomeAccountField As RecordRef
        Private salesTaxCodeField As RecordRef
        Private internalIdField As String

        Public Property itemId() As String
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets are needed because Class is a VB keyword; the element name stays "class".
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property

        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property

        ''' <summary>
        ''' The three account references cogsAccount, assetAccount and incomeAccount are each
        ''' omitted when left Nothing.
        ''' </summary>
        Public Property cogsAccount() As RecordRef
            Get
                Return Me.cogsAccountField
            End Get
            Set
                Me.cogsAccountField = value
            End Set
        End Property

        Public Property assetAccount() As RecordRef
            Get
                Return Me.assetAccountField
            End Get
            Set
                Me.assetAccountField = value
            End Set
        End Property

        Public Property incomeAccount() As RecordRef
            Get
                Return Me.incomeAccountField
            End Get
            Set
                Me.incomeAccountField = value
            End Set
        End Property

        ''' <summary>
        ''' salesTaxCode is the last reference field and is sent only when set.
        ''' </summary>
        Public Property salesTaxCode() As RecordRef
            Get
                Return Me.salesTaxCodeField
            End Get
            Set
                Me.salesTaxCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' As in SalesOrder, internalId travels as an attribute. Search results fill it when they
        ''' carry the attribute, and a new item with it left Nothing writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Answer to a search: totalRecords counts the matches, recordList holds them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class SearchResult

        Private statusField As Status
        ''' <summary>
        ''' An Integer reads as 0 when the element is missing, so check totalRecordsSpecified before
        ''' trusting a 0.
        ''' </summary>
        Private totalRecordsField As Integer
        Private totalRecordsSpecifiedField As Boolean
        Private recordListField() As Record

        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' If a response has no totalRecords element, the result is totalRecords = 0 with
        ''' totalRecordsSpecified = False. If it has &lt;totalRecords&gt;0&lt;/totalRecords&gt;,
        ''' both are set, with the flag True.
        ''' </summary>
        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property

        ''' <summary>
        ''' It is set by the serializer when reading and is not itself part of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsSpecifiedField
            End Get
            Set
                Me.totalRecordsSpecifiedField = value
            End Set
        End Property

        ''' <summary>
        ''' The list is wrapped in &lt;recordList&gt; with one &lt;record&gt; child each. Every
        ''' child's concrete type comes from its xsi:type among SalesOrder, Estimate and
        ''' InventoryItem, and an unknown xsi:type makes deserialization throw. With IsNullable
        ''' false, Nothing entries are skipped when writing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("record", IsNullable:=false)>  _
        Public Property recordList() As Record()
            Get
                Return Me.recordListField
            End Get
            Set
                ' This is a plain array. It stays Nothing when the response has no recordList
                ' element, so check for Nothing before indexing.
                Me.recordListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Answer to add and delete: status, and the reference of the record written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
    Public Class WriteResponse

        ''' <summary>
        ''' The status type is referenced here, but its members are not declared in this document.
        ''' </summary>
        Private statusField As Status
        Private baseRefField As BaseRef

        ''' <summary>
        ''' The element namespace is core, while the class itself sits in the messages namespace, so
        ''' both must match the response for the field to be filled.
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
        ''' baseRef is read from the core namespace too. After a failed write it may be absent and
        ''' stay Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
        Public Property baseRef() As BaseRef
            Get
                Return Me.baseRefField
            End Get
            Set
                Me.baseRefField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Answer to getDataCenterUrls: webservicesDomain is the account's SOAP host.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class GetDataCenterUrlsResult

        ''' <summary>
        ''' The status and URL container are both left Nothing when the response omits them.
        ''' </summary>
        Private statusField As Status
        Private dataCenterUrlsField As DataCenterUrls

        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' Reaching the domain takes two steps, dataCenterUrls then webservicesDomain, and either
        ''' can be Nothing.
        ''' </summary>
        Public Property dataCenterUrls() As DataCenterUrls
            Get
                Return Me.dataCenterUrlsField
            End Get
            Set
                Me.dataCenterUrlsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class DataCenterUrls

        ''' <summary>
        ''' This holds the domain text exactly as received, with no added path.
        ''' </summary>
        Private webservicesDomainField As String

        Public Property webservicesDomain() As String
            Get
                Return Me.webservicesDomainField
            End Get
            Set
                Me.webservicesDomainField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' It has no members, so getServerTime returns an object that carries no time value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
    Public Class GetServerTimeResult
    End Class

    ''' <summary>
    ''' It inherits AsyncResult and adds nothing, so its content is only what AsyncResult defines.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncAddListResult
        Inherits AsyncResult
    End Class

    ''' <summary>
    ''' It is the delete-list variant and, like its siblings, adds no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncDeleteListResult
        Inherits AsyncResult
    End Class

    ''' <summary>
    ''' It adds nothing to AsyncResult apart from its own XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncGetListResult
        Inherits AsyncResult
    End Class

    ''' <summary>
    ''' Because it is typed in the messages namespace, it is distinct from the core-namespace
    ''' SearchResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncSearchResult
        Inherits AsyncResult
    End Class

    ''' <summary>
    ''' It is memberless apart from whatever AsyncResult defines.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncUpdateListResult
        Inherits AsyncResult
    End Class

    ''' <summary>
    ''' It is the last of the six AsyncResult subclasses, and like the others it declares no members
    ''' of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2025_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncUpsertListResult
        Inherits AsyncResult
    End Class
End Namespace
