' Receives one page of a deleted-records query: the call status, paging counters and the
' DeletedRecord entries on that page. The four counters are Integer value types, each paired with
' a Specified flag. A counter absent from the response therefore reads as 0 with its flag False,
' so check the flag before trusting a zero. deletedRecordList stays Nothing when its element is
' absent.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class GetDeletedResult
    
    Private statusField As Status
    
    ''' <summary>
    ''' Each counter is meaningful only while its Specified flag is True. A counter assigned in code
    ''' is not serialized until its flag is set as well.
    ''' </summary>
    Private totalRecordsField As Integer
    
    Private totalRecordsFieldSpecified As Boolean
    
    Private pageSizeField As Integer
    
    Private pageSizeFieldSpecified As Boolean
    
    Private totalPagesField As Integer
    
    Private totalPagesFieldSpecified As Boolean
    
    Private pageIndexField As Integer
    
    Private pageIndexFieldSpecified As Boolean
    
    ''' <summary>
    ''' This array is serialized as a deletedRecordList wrapper element holding one deletedRecord
    ''' child per entry, rather than as repeated siblings.
    ''' </summary>
    Private deletedRecordListField() As DeletedRecord
    
    ''' <summary>
    ''' The status carries the success flag and detail messages for the call. Inspect it before
    ''' relying on the counters or the list.
    ''' </summary>
    Public Property status() As Status
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property totalRecords() As Integer
        Get
            Return Me.totalRecordsField
        End Get
        Set
            Me.totalRecordsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property totalRecordsSpecified() As Boolean
        Get
            Return Me.totalRecordsFieldSpecified
        End Get
        Set
            Me.totalRecordsFieldSpecified = value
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property pageSizeSpecified() As Boolean
        Get
            Return Me.pageSizeFieldSpecified
        End Get
        Set
            Me.pageSizeFieldSpecified = value
        End Set
    End Property
    
    Public Property totalPages() As Integer
        Get
            Return Me.totalPagesField
        End Get
        Set
            Me.totalPagesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property totalPagesSpecified() As Boolean
        Get
            Return Me.totalPagesFieldSpecified
        End Get
        Set
            Me.totalPagesFieldSpecified = value
        End Set
    End Property
    
    Public Property pageIndex() As Integer
        Get
            Return Me.pageIndexField
        End Get
        Set
            Me.pageIndexField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property pageIndexSpecified() As Boolean
        Get
            Return Me.pageIndexFieldSpecified
        End Get
        Set
            Me.pageIndexFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable False, Nothing entries in the array are not written as xsi:nil elements, and
    ''' the item element name is fixed as deletedRecord.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("deletedRecord", IsNullable:=false)>  _
    Public Property deletedRecordList() As DeletedRecord()
        Get
            Return Me.deletedRecordListField
        End Get
        Set
            Me.deletedRecordListField = value
        End Set
    End Property
End Class
End Namespace
