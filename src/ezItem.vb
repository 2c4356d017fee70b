''' <summary>
''' Holds one item's values as a flat set of text properties. Each property is backed by a private
''' field that starts as an empty string and is read or written with no conversion, validation or
''' side effect. Prices, quantities, tax values, flags and twenty numbered free slots all travel as
''' strings, so whoever fills or reads the object does all parsing and formatting. No property
''' depends on another and nothing is computed, so the order of assignments never matters and
''' callers must keep related values consistent. The class overrides no Equals, so two instances
''' holding identical text still compare as different objects.
''' </summary>
Public Class ezItem
    ''' <summary>
    ''' The body is empty because every field already holds an empty string from its own initializer
    ''' when construction finishes, so a new instance reads as all blanks rather than Nothing.
    ''' </summary>
    Public Sub New()
        'constructor
    End Sub

    ''' <summary>
    ''' Every backing field below follows this pattern. Because of the initializer, a getter returns
    ''' an empty string until a caller assigns something else, and that includes Nothing, which the
    ''' setter accepts and stores.
    ''' </summary>
    Private m_ItemId As String = ""
    Public Property ItemId As String
        Get
            Return m_ItemId
        End Get
        Set(value As String)
            ' Setters store the value exactly as given, with no trimming or case change, and this
            ' holds for every property in the class. Any normalization of identifiers must
            ' therefore happen before assignment.
            m_ItemId = value
        End Set
    End Property

    Private m_DisplayName As String = ""
    Public Property DisplayName As String
        Get
            Return m_DisplayName
        End Get
        Set(value As String)
            m_DisplayName = value
        End Set
    End Property


    Private m_VendorName As String = ""
    Public Property VendorName As String
        Get
            Return m_VendorName
        End Get
        Set(value As String)
            m_VendorName = value
        End Set
    End Property


    Private m_UPC As String = ""
    Public Property UPC As String
        Get
            Return m_UPC
        End Get
        Set(value As String)
            m_UPC = value
        End Set
    End Property


    ''' <summary>
    ''' Parent is plain text, not a reference to another ezItem. Relating two items means a caller
    ''' matching this string against the other item's text, and nothing here checks that such an
    ''' item exists.
    ''' </summary>
    Private m_Parent As String = ""
    Public Property Parent As String
        Get
            Return m_Parent
        End Get
        Set(value As String)
            m_Parent = value
        End Set
    End Property


    ''' <summary>
    ''' DisplayInWebsite, OfferSupport and Inactive are strings rather than Boolean. An unset one
    ''' reads as an empty string, which callers must treat as a separate state from whatever text
    ''' they use for yes or no.
    ''' </summary>
    Private m_DisplayInWebsite As String = ""
    Public Property DisplayInWebsite As String
        Get
            Return m_DisplayInWebsite
        End Get
        Set(value As String)
            m_DisplayInWebsite = value
        End Set
    End Property


    Private m_OfferSupport As String = ""
    Public Property OfferSupport As String
        Get
            Return m_OfferSupport
        End Get
        Set(value As String)
            m_OfferSupport = value
        End Set
    End Property


    Private m_Inactive As String = ""
    Public Property Inactive As String
        Get
            Return m_Inactive
        End Get
        Set(value As String)
            m_Inactive = value
        End Set
    End Property


    Private m_Department As String = ""
    Public Property Department As String
        Get
            Return m_Department
        End Get
        Set(value As String)
            m_Department = value
        End Set
    End Property


    Private m_Division As String = ""
    Public Property Division As String
        Get
            Return m_Division
        End Get
        Set(value As String)
            m_Division = value
        End Set
    End Property


    Private m_Location As String = ""
    Public Property Location As String
        Get
            Return m_Location
        End Get
        Set(value As String)
            m_Location = value
        End Set
    End Property


    ''' <summary>
    ''' MSRP, StreetPrice and Price are independent strings, and nothing keeps them in any order
    ''' relative to each other. Numeric parsing is left to callers, and an unset value of an empty
    ''' string makes Decimal.Parse throw a FormatException, so check for blank first.
    ''' </summary>
    Private m_MSRP As String = ""
    Public Property MSRP As String
        Get
            Return m_MSRP
        End Get
        Set(value As String)
            m_MSRP = value
        End Set
    End Property


    Private m_StreetPrice As String = ""
    Public Property StreetPrice As String
        Get
            Return m_StreetPrice
        End Get
        Set(value As String)
            m_StreetPrice = value
        End Set
    End Property


    Private m_Price As String = ""
    Public Property Price As String
        Get
            Return m_Price
        End Get
        Set(value As String)
            m_Price = value
        End Set
    End Property


    ''' <summary>
    ''' Price_Level is separate from Price, so setting one leaves the other unchanged.
    ''' </summary>
    Private m_Price_Level As String = ""
    Public Property Price_Level As String
        Get
            Return m_Price_Level
        End Get
        Set(value As String)
            m_Price_Level = value
        End Set
    End Property


    ''' <summary>
    ''' Each of the five Include_ properties is an independent text flag whose only default is the
    ''' empty string. Adding another one means another field and property in this same pattern.
    ''' </summary>
    Private m_Include_Amazon As String = ""
    Public Property Include_Amazon As String
        Get
            Return m_Include_Amazon
        End Get
        Set(value As String)
            m_Include_Amazon = value
        End Set
    End Property


    Private m_Include_Yahoo As String = ""
    Public Property Include_Yahoo As String
        Get
            Return m_Include_Yahoo
        End Get
        Set(value As String)
            m_Include_Yahoo = value
        End Set
    End Property


    Private m_Include_Buy As String = ""
    Public Property Include_Buy As String
        Get
            Return m_Include_Buy
        End Get
        Set(value As String)
            m_Include_Buy = value
        End Set
    End Property


    Private m_Include_eBay As String = ""
    Public Property Include_eBay As String
        Get
            Return m_Include_eBay
        End Get
        Set(value As String)
            m_Include_eBay = value
        End Set
    End Property


    Private m_Include_Shop As String = ""
    Public Property Include_Shop As String
        Get
            Return m_Include_Shop
        End Get
        Set(value As String)
            m_Include_Shop = value
        End Set
    End Property


    ''' <summary>
    ''' Quantity is text like the rest, so a value such as "2" must be parsed before any arithmetic,
    ''' and a blank must be handled before parsing.
    ''' </summary>
    Private m_Quantity As String = ""
    Public Property Quantity As String
        Get
            Return m_Quantity
        End Get
        Set(value As String)
            m_Quantity = value
        End Set
    End Property


    Private m_Description As String = ""
    Public Property Description As String
        Get
            Return m_Description
        End Get
        Set(value As String)
            m_Description = value
        End Set
    End Property


    ''' <summary>
    ''' Amount is not derived from Quantity and Price. With Quantity set to "2" and Price to "10",
    ''' Amount still reads as an empty string until a caller assigns it, for example "20", so code
    ''' that changes one must update the others itself.
    ''' </summary>
    Private m_Amount As String = ""
    Public Property Amount As String
        Get
            Return m_Amount
        End Get
        Set(value As String)
            m_Amount = value
        End Set
    End Property


    Private m_TaxCode As String = ""
    Public Property TaxCode As String
        Get
            Return m_TaxCode
        End Get
        Set(value As String)
            m_TaxCode = value
        End Set
    End Property


    ''' <summary>
    ''' TaxRate holds whatever text form the caller chose, and the class does not fix whether that
    ''' is a fraction or a percentage. The code that sets it and the code that reads it must agree
    ''' on that format.
    ''' </summary>
    Private m_TaxRate As String = ""
    Public Property TaxRate As String
        Get
            Return m_TaxRate
        End Get
        Set(value As String)
            m_TaxRate = value
        End Set
    End Property


    ''' <summary>
    ''' PST sits beside TaxCode and TaxRate but is not derived from them, and all three are stored
    ''' separately.
    ''' </summary>
    Private m_PST As String = ""
    Public Property PST As String
        Get
            Return m_PST
        End Get

        Set(value As String)
            m_PST = value
        End Set
    End Property


    ''' <summary>
    ''' No setter checks another property, so SN can be filled while SNRequired is blank, and the
    ''' reverse.
    ''' </summary>
    Private m_SNRequired As String = ""
    Public Property SNRequired As String
        Get
            Return m_SNRequired
        End Get
        Set(value As String)
            m_SNRequired = value
        End Set
    End Property


    Private m_SN As String = ""
    Public Property SN As String
        Get
            Return m_SN
        End Get
        Set(value As String)
            m_SN = value
        End Set
    End Property


    Private m_DivisionType As String = ""
    Public Property DivisionType As String
        Get
            Return m_DivisionType
        End Get
        Set(value As String)
            m_DivisionType = value
        End Set
    End Property


    ''' <summary>
    ''' OrderItemId is distinct from ItemId. Both can be set on the same instance and neither is
    ''' copied from the other.
    ''' </summary>
    Private m_OrderItemId As String = ""
    Public Property OrderItemId As String
        Get
            Return m_OrderItemId
        End Get
        Set(value As String)
            m_OrderItemId = value
        End Set
    End Property


    Private m_CommissionAmount As String = ""
    Public Property CommissionAmount As String
        Get
            Return m_CommissionAmount
        End Get
        Set(value As String)
            m_CommissionAmount = value
        End Set
    End Property


    Private m_CreateWO As String = ""
    Public Property CreateWO As String
        Get
            Return m_CreateWO
        End Get
        Set(value As String)
            m_CreateWO = value
        End Set
    End Property


    ''' <summary>
    ''' ExchangeRate and Currency are stored apart and never applied to any price here, so
    ''' converting an amount is the caller's job. An empty ExchangeRate must be handled before
    ''' parsing it for multiplication.
    ''' </summary>
    Private m_ExchangeRate As String = ""
    Public Property ExchangeRate As String
        Get
            Return m_ExchangeRate
        End Get
        Set(value As String)
            m_ExchangeRate = value
        End Set
    End Property


    Private m_Currency As String = ""
    Public Property Currency As String
        Get
            Return m_Currency
        End Get
        Set(value As String)
            m_Currency = value
        End Set
    End Property


    Private m_PromotionCode As String = ""
    Public Property PromotionCode As String
        Get
            Return m_PromotionCode
        End Get
        Set(value As String)
            m_PromotionCode = value
        End Set
    End Property


    ''' <summary>
    ''' PromotionCode, Discount and Rate carry no rule between them, so setting PromotionCode does
    ''' not fill Discount or Rate.
    ''' </summary>
    Private m_Discount As String = ""
    Public Property Discount As String
        Get
            Return m_Discount
        End Get
        Set(value As String)
            m_Discount = value
        End Set
    End Property

    Private m_Rate As String = ""
    Public Property Rate As String
        Get
            Return m_Rate
        End Get
        Set(value As String)
            m_Rate = value
        End Set
    End Property

    ''' <summary>
    ''' Option1 through Option10 are ten separate properties rather than an array. Code that walks
    ''' them has to name each one or use reflection, and an eleventh slot needs a new field and
    ''' property.
    ''' </summary>
    Private m_Option1 As String = ""
    Public Property Option1 As String
        Get
            Return m_Option1
        End Get
        Set(value As String)
            m_Option1 = value
        End Set
    End Property


    Private m_Option2 As String = ""
    Public Property Option2 As String
        Get
            Return m_Option2
        End Get
        Set(value As String)
            m_Option2 = value
        End Set
    End Property


    Private m_Option3 As String = ""
    Public Property Option3 As String
        Get
            Return m_Option3
        End Get
        Set(value As String)
            m_Option3 = value
        End Set
    End Property


    Private m_Option4 As String = ""
    Public Property Option4 As String
        Get
            Return m_Option4
        End Get
        Set(value As String)
            m_Option4 = value
        End Set
    End Property


    Private m_Option5 As String = ""
    Public Property Option5 As String
        Get
            Return m_Option5
        End Get
        Set(value As String)
            m_Option5 = value
        End Set
    End Property


    Private m_Option6 As String = ""
    Public Property Option6 As String
        Get
            Return m_Option6
        End Get
        Set(value As String)
            m_Option6 = value
        End Set
    End Property


    Private m_Option7 As String = ""
    Public Property Option7 As String
        Get
            Return m_Option7
        End Get
        Set(value As String)
            m_Option7 = value
        End Set
    End Property


    Private m_Option8 As String = ""
    Public Property Option8 As String
        Get
            Return m_Option8
        End Get
        Set(value As String)
            m_Option8 = value
        End Set
    End Property


    Private m_Option9 As String = ""
    Public Property Option9 As String
        Get
            Return m_Option9
        End Get
        Set(value As String)
            m_Option9 = value
        End Set
    End Property


    Private m_Option10 As String = ""
    Public Property Option10 As String
        Get
            Return m_Option10
        End Get
        Set(value As String)
            m_Option10 = value
        End Set
    End Property


    ''' <summary>
    ''' Custom1 through Custom10 repeat the same ten-slot pattern as the options and are not tied to
    ''' them. For example, Custom3 and Option3 share nothing but the index in their names.
    ''' </summary>
    Private m_Custom1 As String = ""
    Public Property Custom1 As String
        Get
            Return m_Custom1
        End Get
        Set(value As String)
            m_Custom1 = value
        End Set
    End Property


    Private m_Custom2 As String = ""
    Public Property Custom2 As String
        Get
            Return m_Custom2
        End Get
        Set(value As String)
            m_Custom2 = value
        End Set
    End Property


    Private m_Custom3 As String = ""
    Public Property Custom3 As String
        Get
            Return m_Custom3
        End Get
        Set(value As String)
            m_Custom3 = value
        End Set
    End Property


    Private m_Custom4 As String = ""
    Public Property Custom4 As String
        Get
            Return m_Custom4
        End Get
        Set(value As String)
            m_Custom4 = value
        End Set
    End Property


    Private m_Custom5 As String = ""
    Public Property Custom5 As String
        Get
            Return m_Custom5
        End Get
        Set(value As String)
            m_Custom5 = value
        End Set
    End Property


    Private m_Custom6 As String = ""
    Public Property Custom6 As String
        Get
            Return m_Custom6
        End Get
        Set(value As String)
            m_Custom6 = value
        End Set
    End Property


    Private m_Custom7 As String = ""
    Public Property Custom7 As String
        Get
            Return m_Custom7
        End Get
        Set(value As String)
            m_Custom7 = value
        End Set
    End Property


    Private m_Custom8 As String = ""
    Public Property Custom8 As String
        Get
            Return m_Custom8
        End Get
        Set(value As String)
            m_Custom8 = value
        End Set
    End Property


    Private m_Custom9 As String = ""
    Public Property Custom9 As String
        Get
            Return m_Custom9
        End Get
        Set(value As String)
            m_Custom9 = value
        End Set
    End Property


    Private m_Custom10 As String = ""
    Public Property Custom10 As String
        Get
            Return m_Custom10
        End Get
        Set(value As String)
            m_Custom10 = value
        End Set
    End Property


    ''' <summary>
    ''' Color and Size are plain text and are not linked to any Option or Custom slot. A value
    ''' stored in both places must be kept in step by the caller.
    ''' </summary>
    Private m_Color As String = ""
    Public Property Color As String
        Get
            Return m_Color
        End Get
        Set(value As String)
            m_Color = value
        End Set
    End Property

    Private m_Size As String = ""
    Public Property Size As String
        Get
            Return m_Size
        End Get
        Set(value As String)
            m_Size = value
        End Set
    End Property

    ''' <summary>
    ''' Weight and UnitMeasure are stored apart, so a weight such as "2.5" only makes sense together
    ''' with the unit text. No conversion between units happens here.
    ''' </summary>
    Private m_Weight As String = ""
    Public Property Weight As String
        Get
            Return m_Weight
        End Get
        Set(value As String)
            m_Weight = value
        End Set
    End Property

    Private m_UnitMeasure As String = ""
    Public Property UnitMeasure As String
        Get
            Return m_UnitMeasure
        End Get
        Set(value As String)
            m_UnitMeasure = value
        End Set
    End Property

    ''' <summary>
    ''' PurchasePrice, like every other field, starts empty and has no tie to Price or MSRP. Any
    ''' margin computed from these values must parse each of them and handle blanks.
    ''' </summary>
    Private m_PurchasePrice As String = ""
    Public Property PurchasePrice As String
        Get
            Return m_PurchasePrice
        End Get
        Set(value As String)
            m_PurchasePrice = value
        End Set
    End Property


End Class
