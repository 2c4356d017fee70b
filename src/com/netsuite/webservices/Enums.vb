Imports System.Xml.Serialization

'Enumerations of the NetSuite web-reference proxy; members are written by name.
Namespace com.netsuite.webservices

    ''' <summary>
    ''' The enum has a single member, so its value 0 is [is]. A new or unset field of this type
    ''' already holds [is] and serializes as "is".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchStringFieldOperator
        ''' <summary>
        ''' The brackets let the VB keyword Is serve as a member name, while the XML text stays
        ''' plain "is".
        ''' </summary>
        [is]
    End Enum

    ''' <summary>
    ''' Its XmlType namespace is the common one, not the core namespace that
    ''' SearchStringFieldOperator uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum Country
        ''' <summary>
        ''' There is no XmlEnum attribute, so the serializer writes and expects the literal text
        ''' "_unitedStates", underscore included.
        ''' </summary>
        _unitedStates
    End Enum

    ''' <summary>
    ''' The three members are numbered 0, 1 and 2 in declaration order, so a field left at its
    ''' default reads as INVALID_KEY_OR_REF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.faults_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum StatusDetailCodeType
        ''' <summary>
        ''' If a response holds code text other than these three names, XmlSerializer throws
        ''' InvalidOperationException instead of returning a value.
        ''' </summary>
        INVALID_KEY_OR_REF
        RCRD_DSNT_EXIST
        USER_ERROR
    End Enum

    ''' <summary>
    ''' The only member is _monday, so the default value is _monday.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum DayOfTheWeek
        ''' <summary>
        ''' It is written as "_monday", with the leading underscore.
        ''' </summary>
        _monday
    End Enum

    ''' <summary>
    ''' This enum and DemandPlanMonth share the demandplanning namespace, not the platform ones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.demandplanning_2025_2.transactions.webservices.netsuite.com")>  _
    Public Enum DemandPlanCalendarType
        ''' <summary>
        ''' The serialized text is "_monthly", exactly as declared.
        ''' </summary>
        _monthly
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.demandplanning_2025_2.transactions.webservices.netsuite.com")>  _
    Public Enum DemandPlanMonth
        ''' <summary>
        ''' It is the only member, so the default is _january, written with its underscore.
        ''' </summary>
        _january
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum GetIntegrationGovernanceInfoLimitType
        ''' <summary>
        ''' The name has no underscore, so the text on the wire is simply "account".
        ''' </summary>
        account
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum InitializeAuxRefType
        ''' <summary>
        ''' Its default and only value is customer.
        ''' </summary>
        customer
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum InitializeRefType
        ''' <summary>
        ''' Its sole member, salesOrder, is the value 0.
        ''' </summary>
        salesOrder
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.demandplanning_2025_2.transactions.webservices.netsuite.com")>  _
    Public Enum ItemSupplyPlanOrderType
        ''' <summary>
        ''' It is serialized as "_purchaseOrder", including the underscore.
        ''' </summary>
        _purchaseOrder
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchDate
        ''' <summary>
        ''' The member is written as the text "today".
        ''' </summary>
        today
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchDateFieldOperator
        ''' <summary>
        ''' The brackets are needed because On is a VB keyword; the XML text is "on".
        ''' </summary>
        [on]
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchEnumMultiSelectFieldOperator
        ''' <summary>
        ''' The single member anyOf is written under its own name.
        ''' </summary>
        anyOf
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.support_2025_2.lists.webservices.netsuite.com")>  _
    Public Enum SolutionStatus
        ''' <summary>
        ''' It is written as "_approved", underscore and all.
        ''' </summary>
        _approved
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum TokenFamily
        ''' <summary>
        ''' The only member gives "_visa" on the wire.
        ''' </summary>
        _visa
    End Enum
End Namespace
