' Expresses one date condition for a search: an operator attribute plus either a predefined
' relative value or one or two explicit dates. Every member is a value type with a Specified flag,
' so the XML contains only the parts whose flags are True. A condition built without setting any
' flag serializes as an empty element.
Imports DorreRia.com.netsuite.webservices

Namespace com.netsuite.webservices
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2025_2.platform.webservices.netsuite.com")>  _
Public Class SearchDateField
    
    Private predefinedSearchValueField As SearchDate
    
    Private predefinedSearchValueFieldSpecified As Boolean
    
    Private searchValueField As Date
    
    Private searchValueFieldSpecified As Boolean
    
    Private searchValue2Field As Date
    
    Private searchValue2FieldSpecified As Boolean
    
    Private operatorField As SearchDateFieldOperator
    
    Private operatorFieldSpecified As Boolean
    
    ''' <summary>
    ''' predefinedSearchValue is a SearchDate enum whose zero member looks the same as unset.
    ''' predefinedSearchValueSpecified therefore decides whether it is sent.
    ''' </summary>
    Public Property predefinedSearchValue() As SearchDate
        Get
            Return Me.predefinedSearchValueField
        End Get
        Set
            Me.predefinedSearchValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property predefinedSearchValueSpecified() As Boolean
        Get
            Return Me.predefinedSearchValueFieldSpecified
        End Get
        Set
            Me.predefinedSearchValueFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date defaults to its minimum value. That default is written only if searchValueSpecified is
    ''' True, so forgetting the flag drops the date, and setting the flag without assigning a date
    ''' sends that minimum.
    ''' </summary>
    Public Property searchValue() As Date
        Get
            Return Me.searchValueField
        End Get
        Set
            Me.searchValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property searchValueSpecified() As Boolean
        Get
            Return Me.searchValueFieldSpecified
        End Get
        Set
            Me.searchValueFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: to send two dates, assign searchValue and searchValue2 and set both
    ''' searchValueSpecified and searchValue2Specified to True. With only the first flag set, just
    ''' searchValue is written and searchValue2 is dropped.
    ''' </summary>
    Public Property searchValue2() As Date
        Get
            Return Me.searchValue2Field
        End Get
        Set
            Me.searchValue2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property searchValue2Specified() As Boolean
        Get
            Return Me.searchValue2FieldSpecified
        End Get
        Set
            Me.searchValue2FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' operator is bracketed because Operator is a Visual Basic keyword. It serializes as an
    ''' attribute named operator, while the values serialize as child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property [operator]() As SearchDateFieldOperator
        Get
            Return Me.operatorField
        End Get
        Set
            Me.operatorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving operatorSpecified False keeps the operator attribute off entirely, even though
    ''' [operator] always holds some enum value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property operatorSpecified() As Boolean
        Get
            Return Me.operatorFieldSpecified
        End Get
        Set
            Me.operatorFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
