' Holds the search result rows that the web service returns for files, paychecks, time sheets,
' time bills, custom lists, custom records, HCM jobs and payroll items, as plain classes that
' XmlSerializer reads from and writes to SOAP XML. Each class derives from SearchRow and pairs a
' basic group, with columns of the record itself, with one group per joined record. A single
' result row therefore carries the main record's columns and its related records' columns side by
' side. The properties are bare wrappers over private fields with no checks, so any join the
' search did not ask for stays Nothing. Element names come from property names and the XmlType
' namespace ties each class to its schema type, so renaming either breaks matching with the
' service's XML.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2025_2.documents.webservices.netsuite.com")>  _
    Public Class FileSearchRow
        Inherits SearchRow

        ''' <summary>
        ''' Columns of the file record itself; this stays Nothing until a caller sets it or
        ''' XmlSerializer finds a basic element in the response.
        ''' </summary>
        Private basicField As FileSearchRowBasic

        ''' <summary>
        ''' The shopper and user joins use different row types, customer and employee, and the
        ''' serializer fills each one by its own element name, so both can be present in the same
        ''' row.
        ''' </summary>
        Private shopperJoinField As CustomerSearchRowBasic

        Private userJoinField As EmployeeSearchRowBasic

        '''<remarks/>
        Public Property basic() As FileSearchRowBasic
            Get
                ' Returns the stored object itself, so a caller that edits the returned row
                ' changes this result as well.
                Return Me.basicField
            End Get
            Set
                ' Assigning Nothing drops the element from the next serialized output, because
                ' XmlSerializer skips null reference members that are not marked nullable.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckSearchRow
        Inherits SearchRow

        ''' <summary>
        ''' Paycheck columns; callers reading a response should test for Nothing before use, since
        ''' the row holds only the column groups the search requested.
        ''' </summary>
        Private basicField As PaycheckSearchRowBasic

        ''' <summary>
        ''' Employee columns joined to the paycheck, using the same EmployeeSearchRowBasic type that
        ''' several other rows in this namespace use for their employee and user joins.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic

        ''' <summary>
        ''' Uses the same PayrollItemSearchRowBasic type as PayrollItemSearchRow.basic, so code that
        ''' reads payroll item columns can handle both places the same way.
        ''' </summary>
        Private payrollItemJoinField As PayrollItemSearchRowBasic

        '''<remarks/>
        Public Property basic() As PaycheckSearchRowBasic
            Get
                ' No lazy creation: an unrequested employee join returns Nothing rather than an
                ' empty row.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property

        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property payrollItemJoin() As PayrollItemSearchRowBasic
            Get
                Return Me.payrollItemJoinField
            End Get
            Set
                Me.payrollItemJoinField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheetSearchRow
        Inherits SearchRow

        ''' <summary>
        ''' Time sheet columns; TimeBillSearchRow points back to this record type through its
        ''' timeSheetJoin, so the two rows can be cross-read with the same Basic types.
        ''' </summary>
        Private basicField As TimeSheetSearchRowBasic

        ''' <summary>
        ''' Employee columns for the time sheet, filled only when that join was part of the
        ''' requested columns.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic

        Private timeBillJoinField As TimeBillSearchRowBasic

        ''' <summary>
        ''' Time entry columns carried next to the time bill join; the two are separate groups, each
        ''' with its own element name.
        ''' </summary>
        Private timeEntryJoinField As TimeEntrySearchRowBasic

        ''' <summary>
        ''' An array instead of a single object because a row can carry columns from any number of
        ''' custom joins; Nothing and an empty array both write no customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic

        '''<remarks/>
        Public Property basic() As TimeSheetSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property

        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property timeBillJoin() As TimeBillSearchRowBasic
            Get
                Return Me.timeBillJoinField
            End Get
            Set
                Me.timeBillJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property timeEntryJoin() As TimeEntrySearchRowBasic
            Get
                Return Me.timeEntryJoinField
            End Get
            Set
                Me.timeEntryJoinField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Because of the XmlElement attribute, each array entry is written as its own
                ' customSearchJoin element directly inside the row, with no wrapper element, and
                ' on reading, every such sibling element is gathered into this array.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the array reference as given, without copying, so later changes to the
                ' caller's array show up in this row.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeBillSearchRow
        Inherits SearchRow

        ''' <summary>
        ''' Time bill columns; this class has the widest set of joins in the file, and each join is
        ''' an independent group that can be Nothing on its own.
        ''' </summary>
        Private basicField As TimeBillSearchRowBasic

        Private callJoinField As PhoneCallSearchRowBasic

        Private caseJoinField As SupportCaseSearchRowBasic

        Private chargeJoinField As ChargeSearchRowBasic

        Private classJoinField As ClassificationSearchRowBasic

        Private customerJoinField As CustomerSearchRowBasic

        Private departmentJoinField As DepartmentSearchRowBasic

        ''' <summary>
        ''' employeeJoin and userJoin share the type EmployeeSearchRowBasic; XmlSerializer tells
        ''' them apart only by element name, so renaming either property would send data to the
        ''' wrong field.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic

        Private eventJoinField As CalendarEventSearchRowBasic

        ''' <summary>
        ''' Item columns use the general ItemSearchRowBasic type rather than a type for one kind of
        ''' item.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic

        Private jobJoinField As JobSearchRowBasic

        Private locationJoinField As LocationSearchRowBasic

        Private projectTaskJoinField As ProjectTaskSearchRowBasic

        Private projectTaskAssignmentJoinField As ProjectTaskAssignmentSearchRowBasic

        Private resourceAllocationJoinField As ResourceAllocationSearchRowBasic

        Private taskJoinField As TaskSearchRowBasic

        ''' <summary>
        ''' Typed with TimeSheetSearchRowBasic, the same type as TimeSheetSearchRow.basic, which
        ''' lets code reuse one reader for time sheet columns.
        ''' </summary>
        Private timeSheetJoinField As TimeSheetSearchRowBasic

        ''' <summary>
        ''' Second employee-typed join; see employeeJoin for how the two are kept apart.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic

        Private vendorJoinField As VendorSearchRowBasic

        ''' <summary>
        ''' Holds any number of custom join column groups; it follows the same
        ''' single-element-per-entry rule as the other customSearchJoin arrays here.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic

        '''<remarks/>
        Public Property basic() As TimeBillSearchRowBasic
            Get
                ' Plain read of the backing field with no defaulting; code that walks joins must
                ' check each one for Nothing.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property

        '''<remarks/>
        Public Property callJoin() As PhoneCallSearchRowBasic
            Get
                Return Me.callJoinField
            End Get
            Set
                Me.callJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property caseJoin() As SupportCaseSearchRowBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property chargeJoin() As ChargeSearchRowBasic
            Get
                Return Me.chargeJoinField
            End Get
            Set
                Me.chargeJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property classJoin() As ClassificationSearchRowBasic
            Get
                Return Me.classJoinField
            End Get
            Set
                Me.classJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property customerJoin() As CustomerSearchRowBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property departmentJoin() As DepartmentSearchRowBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                ' Returns the employee join only; the user join is read through userJoin even
                ' though the types match.
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property eventJoin() As CalendarEventSearchRowBasic
            Get
                Return Me.eventJoinField
            End Get
            Set
                Me.eventJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property itemJoin() As ItemSearchRowBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property jobJoin() As JobSearchRowBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property locationJoin() As LocationSearchRowBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property projectTaskJoin() As ProjectTaskSearchRowBasic
            Get
                Return Me.projectTaskJoinField
            End Get
            Set
                Me.projectTaskJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property projectTaskAssignmentJoin() As ProjectTaskAssignmentSearchRowBasic
            Get
                Return Me.projectTaskAssignmentJoinField
            End Get
            Set
                Me.projectTaskAssignmentJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property resourceAllocationJoin() As ResourceAllocationSearchRowBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property taskJoin() As TaskSearchRowBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
            End Set
        End Property

        '''<remarks/>
        Public Property timeSheetJoin() As TimeSheetSearchRowBasic
            Get
                Return Me.timeSheetJoinField
            End Get
            Set
                Me.timeSheetJoinField = value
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
                ' Each entry maps to one customSearchJoin element inside the row, and the order of
                ' entries follows the order of those elements.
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
    Public Class CustomListSearchRow
        Inherits SearchRow

        ''' <summary>
        ''' Columns of the custom list itself; this row has only this group and a user join.
        ''' </summary>
        Private basicField As CustomListSearchRowBasic

        ''' <summary>
        ''' Employee-typed user columns, matching the userJoin pattern of the file and time bill
        ''' rows.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic

        '''<remarks/>
        Public Property basic() As CustomListSearchRowBasic
            Get
                ' Returns Nothing when the response held no basic element for this row.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2025_2.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchRow
        Inherits SearchRow

        ''' <summary>
        ''' Custom record columns; the joins below attach file, message, owner, user and note
        ''' columns to the same row.
        ''' </summary>
        Private basicField As CustomRecordSearchRowBasic

        ''' <summary>
        ''' Reuses FileSearchRowBasic, the type of FileSearchRow.basic, so file columns read here
        ''' have the same shape as those from a file search.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic

        Private messagesJoinField As MessageSearchRowBasic

        ''' <summary>
        ''' ownerJoin and userJoin both hold EmployeeSearchRowBasic and are filled by element name,
        ''' so a row can carry two different employees' columns.
        ''' </summary>
        Private ownerJoinField As EmployeeSearchRowBasic

        Private userJoinField As EmployeeSearchRowBasic

        ''' <summary>
        ''' Note columns reached through the user notes join, using the shared NoteSearchRowBasic
        ''' type.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic

        Private customSearchJoinField() As CustomSearchRowBasic

        '''<remarks/>
        Public Property basic() As CustomRecordSearchRowBasic
            Get
                ' The getter adds nothing to the field, so reading it has no side effects on the
                ' row.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
        Public Property ownerJoin() As EmployeeSearchRowBasic
            Get
                Return Me.ownerJoinField
            End Get
            Set
                Me.ownerJoinField = value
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
                ' Entries arrive as sibling customSearchJoin elements, so an empty result leaves
                ' the array as the serializer sets it and callers should allow for Nothing.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.lists.webservices.netsuite.com")>  _
    Public Class HcmJobSearchRow
        Inherits SearchRow

        ''' <summary>
        ''' HCM job columns; this row joins only employee columns plus custom joins.
        ''' </summary>
        Private basicField As HcmJobSearchRowBasic

        ''' <summary>
        ''' Employee columns for the job, filled only when that join was requested.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic

        Private customSearchJoinField() As CustomSearchRowBasic

        '''<remarks/>
        Public Property basic() As HcmJobSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property

        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Same flat element mapping as the other customSearchJoin properties: one element
                ' per array entry, with no wrapper.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2025_2.lists.webservices.netsuite.com")>  _
    Public Class PayrollItemSearchRow
        Inherits SearchRow

        ''' <summary>
        ''' Payroll item columns; unlike the other rows, this class declares no named joins, only
        ''' basic and custom join groups.
        ''' </summary>
        Private basicField As PayrollItemSearchRowBasic

        ''' <summary>
        ''' The only join slot on this row; its entries are written and read as repeated
        ''' customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic

        '''<remarks/>
        Public Property basic() As PayrollItemSearchRowBasic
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
                ' Returns the stored array itself, so edits to its entries change this row
                ' directly.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Accepts Nothing or any array length; nothing here limits how many custom join
                ' groups a row holds.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class

End Namespace
