' Lists five recurrence patterns for a revenue recognition schedule: custom, or one of four
' straight-line variants.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' _custom is 0 and the straight-line members take 1 to 4. Their names differ only in suffix,
    ''' so XML text such as "_straightLineProrateFirstAndLastPeriodPeriodRate" must match in full.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum RevRecScheduleRecurrenceType

        '''<remarks/>
        _custom

        '''<remarks/>
        _straightLineByEvenPeriods

        '''<remarks/>
        _straightLineProrateFirstAndLastPeriod

        '''<remarks/>
        _straightLineProrateFirstAndLastPeriodPeriodRate

        '''<remarks/>
        _straightLineUsingExactDays
    End Enum

End Namespace
