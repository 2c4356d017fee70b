' Holds one sales order as a set of values: bill-to, ship-to and card-holder names and addresses,
' order header strings such as totals, dates and status, per-line ArrayLists, an indexed array of
' ezItem lines, and envelope control values. Properties store and return their backing fields
' without validation or cross-checks. The exceptions are the Object-typed properties, whose
' setters convert the value to the field's real type, and ItemList, whose setter grows its array.
' String fields start as empty strings, while the list fields and the ezItem array start as
' Nothing until a caller assigns them. No call order is enforced, except that an ItemList slot
' must be written before it can be read.
Imports System.Xml.Serialization
Imports System.Data.OleDb
Imports System.Web.Mail
Imports System.Web
Imports System

''' <summary>
''' Nothing is Shared, so each order keeps its own values. Reference-typed values are handed out as
''' references, though: the ArrayLists, the ezItem elements and the customer. A caller that changes
''' a list it got from a getter is changing this order's list.
''' </summary>
Public Class ezSalesOrder
    ''' <summary>
    ''' The property is typed as Object, but its backing field is an ezCustomer created with the
    ''' order, so a new order already returns a customer instance here. Assigning a value that
    ''' cannot be converted to ezCustomer raises InvalidCastException at run time instead of being
    ''' stored.
    ''' </summary>
    Public Property ObjectCustomer() As Object
        Get
            Return Me.m_ObjectCustomer
        End Get
        Set(ByVal value As Object)
            Me.m_ObjectCustomer = value
        End Set
    End Property
    Public Property BillFirstName() As String
        Get
            Return Me.m_BillFirstName
        End Get
        Set(ByVal Value As String)
            Me.m_BillFirstName = Value
        End Set
    End Property
    Public Property BillMiddleName() As String
        Get
            Return Me.m_BillMiddleName
        End Get
        Set(ByVal Value As String)
            Me.m_BillMiddleName = Value
        End Set
    End Property
    Public Property BillLastName() As String
        Get
            Return Me.m_BillLastName
        End Get
        Set(ByVal Value As String)
            Me.m_BillLastName = Value
        End Set
    End Property
    ''' <summary>
    ''' Stored apart from BillFirstName, BillMiddleName and BillLastName. Setting those parts does
    ''' not build this value, and setting this value does not split it into them, so callers must
    ''' keep them in step.
    ''' </summary>
    Public Property BillFullName() As String
        Get
            Return Me.m_BillFullName
        End Get
        Set(ByVal Value As String)
            Me.m_BillFullName = Value
        End Set
    End Property
    Public Property BillCompanyName() As String
        Get
            Return Me.m_BillCompanyName
        End Get
        Set(ByVal Value As String)
            Me.m_BillCompanyName = Value
        End Set
    End Property
    Public Property BillAddress1() As String
        Get
            Return Me.m_BillAddress1
        End Get
        Set(ByVal Value As String)
            Me.m_BillAddress1 = Value
        End Set
    End Property
    Public Property BillAddress2() As String
        Get
            Return Me.m_BillAddress2
        End Get
        Set(ByVal Value As String)
            Me.m_BillAddress2 = Value
        End Set
    End Property
    Public Property BillCity() As String
        Get
            Return Me.m_BillCity
        End Get
        Set(ByVal Value As String)
            Me.m_BillCity = Value
        End Set
    End Property
    Public Property BillState() As String
        Get
            Return Me.m_BillState
        End Get
        Set(ByVal Value As String)
            Me.m_BillState = Value
        End Set
    End Property
    Public Property BillZip() As String
        Get
            Return Me.m_BillZip
        End Get
        Set(ByVal Value As String)
            Me.m_BillZip = Value
        End Set
    End Property
    Public Property BillCountry() As String
        Get
            Return Me.m_BillCountry
        End Get
        Set(ByVal Value As String)
            Me.m_BillCountry = Value
        End Set
    End Property
    Public Property BillPhone() As String
        Get
            Return Me.m_BillPhone
        End Get
        Set(ByVal Value As String)
            Me.m_BillPhone = Value
        End Set
    End Property
    Public Property BillEmail() As String
        Get
            Return Me.m_BillEmail
        End Get
        Set(ByVal Value As String)
            Me.m_BillEmail = Value
        End Set
    End Property
    Public Property BillFax() As String
        Get
            Return Me.m_BillFax
        End Get
        Set(ByVal Value As String)
            Me.m_BillFax = Value
        End Set
    End Property
    ''' <summary>
    ''' The shipping fields mirror the billing fields one for one but use separate storage. Nothing
    ''' here copies billing into shipping when the two addresses are the same.
    ''' </summary>
    Public Property ShipFirstName() As String
        Get
            Return Me.m_ShipFirstName
        End Get
        Set(ByVal Value As String)
            Me.m_ShipFirstName = Value
        End Set
    End Property
    Public Property ShipMiddleName() As String
        Get
            Return Me.m_ShipMiddleName
        End Get
        Set(ByVal Value As String)
            Me.m_ShipMiddleName = Value
        End Set
    End Property
    Public Property ShipLastName() As String
        Get
            Return Me.m_ShipLastName
        End Get
        Set(ByVal Value As String)
            Me.m_ShipLastName = Value
        End Set
    End Property
    Public Property ShipFullName() As String
        Get
            Return Me.m_ShipFullName
        End Get
        Set(ByVal Value As String)
            Me.m_ShipFullName = Value
        End Set
    End Property
    Public Property ShipCompanyName() As String
        Get
            Return Me.m_ShipCompanyName
        End Get
        Set(ByVal Value As String)
            Me.m_ShipCompanyName = Value
        End Set
    End Property
    Public Property ShipAddress1() As String
        Get
            Return Me.m_ShipAddress1
        End Get
        Set(ByVal Value As String)
            Me.m_ShipAddress1 = Value
        End Set
    End Property
    Public Property ShipAddress2() As String
        Get
            Return Me.m_ShipAddress2
        End Get
        Set(ByVal Value As String)
            Me.m_ShipAddress2 = Value
        End Set
    End Property
    Public Property ShipCity() As String
        Get
            Return Me.m_ShipCity
        End Get
        Set(ByVal Value As String)
            Me.m_ShipCity = Value
        End Set
    End Property
    Public Property ShipState() As String
        Get
            Return Me.m_ShipState
        End Get
        Set(ByVal Value As String)
            Me.m_ShipState = Value
        End Set
    End Property
    Public Property ShipZip() As String
        Get
            Return Me.m_ShipZip
        End Get
        Set(ByVal Value As String)
            Me.m_ShipZip = Value
        End Set
    End Property
    Public Property ShipCountry() As String
        Get
            Return Me.m_ShipCountry
        End Get
        Set(ByVal Value As String)
            Me.m_ShipCountry = Value
        End Set
    End Property
    Public Property ShipPhone() As String
        Get
            Return Me.m_ShipPhone
        End Get
        Set(ByVal Value As String)
            Me.m_ShipPhone = Value
        End Set
    End Property
    Public Property ShipEmail() As String
        Get
            Return Me.m_ShipEmail
        End Get
        Set(ByVal Value As String)
            Me.m_ShipEmail = Value
        End Set
    End Property
    Public Property ShipFax() As String
        Get
            Return Me.m_ShipFax
        End Get
        Set(ByVal Value As String)
            Me.m_ShipFax = Value
        End Set
    End Property
    Public Property Referer() As String
        Get
            Return Me.m_Referer
        End Get
        Set(ByVal Value As String)
            Me.m_Referer = Value
        End Set
    End Property
    ''' <summary>
    ''' The card-holder name and address form a third group, independent of both the billing and
    ''' shipping groups. No field in one group is filled from another.
    ''' </summary>
    Public Property CCFirst() As String
        Get
            Return Me.m_CCFirst
        End Get
        Set(ByVal Value As String)
            Me.m_CCFirst = Value
        End Set
    End Property
    Public Property CCLast() As String
        Get
            Return Me.m_CCLast
        End Get
        Set(ByVal Value As String)
            Me.m_CCLast = Value
        End Set
    End Property
    Public Property CCAddress1() As String
        Get
            Return Me.m_CCAddress1
        End Get
        Set(ByVal Value As String)
            Me.m_CCAddress1 = Value
        End Set
    End Property
    Public Property CCAddress2() As String
        Get
            Return Me.m_CCAddress2
        End Get
        Set(ByVal Value As String)
            Me.m_CCAddress2 = Value
        End Set
    End Property
    Public Property CCCity() As String
        Get
            Return Me.m_CCCity
        End Get
        Set(ByVal Value As String)
            Me.m_CCCity = Value
        End Set
    End Property
    Public Property CCState() As String
        Get
            Return Me.m_CCState
        End Get
        Set(ByVal Value As String)
            Me.m_CCState = Value
        End Set
    End Property
    Public Property CCZip() As String
        Get
            Return Me.m_CCZip
        End Get
        Set(ByVal Value As String)
            Me.m_CCZip = Value
        End Set
    End Property
    Public Property CCCountry() As String
        Get
            Return Me.m_CCCountry
        End Get
        Set(ByVal Value As String)
            Me.m_CCCountry = Value
        End Set
    End Property
    ''' <summary>
    ''' Kept exactly as assigned. No digit, length or check-digit test is made. Leading zeros
    ''' survive because the value is never converted to a number.
    ''' </summary>
    Public Property CCNumber() As String
        Get
            Return Me.m_CCNumber
        End Get
        Set(ByVal Value As String)
            Me.m_CCNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' The format is whatever the caller supplies. The class never parses this value as a date, so
    ''' an expiry in the past or a malformed one is stored as readily as a valid one.
    ''' </summary>
    Public Property CCExpire() As String
        Get
            Return Me.m_CCExpire
        End Get
        Set(ByVal Value As String)
            Me.m_CCExpire = Value
        End Set
    End Property
    Public Property CCCode() As String
        Get
            Return Me.m_CCCode
        End Get
        Set(ByVal Value As String)
            Me.m_CCCode = Value
        End Set
    End Property
    ''' <summary>
    ''' A free string with no list of allowed values. Nothing compares it with the card number.
    ''' </summary>
    Public Property CCType() As String
        Get
            Return Me.m_CCType
        End Get
        Set(ByVal Value As String)
            Me.m_CCType = Value
        End Set
    End Property
    Public Property Currency() As String
        Get
            Return Me.m_Currency
        End Get
        Set(ByVal Value As String)
            Me.m_Currency = Value
        End Set
    End Property
    ''' <summary>
    ''' Other2 through Other10 are untyped free-form slots that the class gives no meaning. The
    ''' numbering starts at 2, and this class has no Other1 property.
    ''' </summary>
    Public Property Other2() As String
        Get
            Return Me.m_Other2
        End Get
        Set(ByVal Value As String)
            Me.m_Other2 = Value
        End Set
    End Property
    Public Property Other3() As String
        Get
            Return Me.m_Other3
        End Get
        Set(ByVal Value As String)
            Me.m_Other3 = Value
        End Set
    End Property
    Public Property Other4() As String
        Get
            Return Me.m_Other4
        End Get
        Set(ByVal Value As String)
            Me.m_Other4 = Value
        End Set
    End Property
    Public Property Other5() As String
        Get
            Return Me.m_Other5
        End Get
        Set(ByVal Value As String)
            Me.m_Other5 = Value
        End Set
    End Property
    Public Property Other6() As String
        Get
            Return Me.m_Other6
        End Get
        Set(ByVal Value As String)
            Me.m_Other6 = Value
        End Set
    End Property
    Public Property Other7() As String
        Get
            Return Me.m_Other7
        End Get
        Set(ByVal Value As String)
            Me.m_Other7 = Value
        End Set
    End Property
    Public Property Other8() As String
        Get
            Return Me.m_Other8
        End Get
        Set(ByVal Value As String)
            Me.m_Other8 = Value
        End Set
    End Property
    Public Property Other9() As String
        Get
            Return Me.m_Other9
        End Get
        Set(ByVal Value As String)
            Me.m_Other9 = Value
        End Set
    End Property
    Public Property Other10() As String
        Get
            Return Me.m_Other10
        End Get
        Set(ByVal Value As String)
            Me.m_Other10 = Value
        End Set
    End Property
	Public Property StoreAccountNumber() As String
		Get
			Return Me.m_StoreAccountNumber
		End Get
		Set(ByVal Value As String)
			Me.m_StoreAccountNumber = Value
		End Set
	End Property
    Public Property Id() As String
        Get
            Return Me.m_Id
        End Get
        Set(ByVal Value As String)
            Me.m_Id = Value
        End Set
    End Property
    ''' <summary>
    ''' Time and NumericTime are independent strings. Neither is derived from the other or from the
    ''' clock, so a caller that sets one must set the other itself if both are used.
    ''' </summary>
    Public Property Time() As String
        Get
            Return Me.m_Time
        End Get
        Set(ByVal Value As String)
            Me.m_Time = Value
        End Set
    End Property
    Public Property NumericTime() As String
        Get
            Return Me.m_NumericTime
        End Get
        Set(ByVal Value As String)
            Me.m_NumericTime = Value
        End Set
    End Property
    ''' <summary>
    ''' Declared as Object, but the setter converts the value into an ArrayList field, so only an
    ''' ArrayList, a subclass of it, or Nothing can be stored. The getter returns Nothing until the
    ''' property is set, and callers must cast the result back to ArrayList to index it.
    ''' </summary>
    Public Property ItemNum() As Object
        Get
            Return Me.m_ItemNum
        End Get
        Set(ByVal Value As Object)
            Me.m_ItemNum = Value
        End Set
    End Property
    Public Property ItemId() As Object
        Get
            Return Me.m_ItemId
        End Get
        Set(ByVal Value As Object)
            Me.m_ItemId = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the other per-line lists, this one is typed ArrayList on the property as well. No
    ''' cast is needed on read, and a value of another type is rejected when the caller compiles
    ''' rather than at run time.
    ''' </summary>
    Public Property ItemCode() As ArrayList
        Get
            Return Me.m_ItemCode
        End Get
        Set(ByVal Value As ArrayList)
            Me.m_ItemCode = Value
        End Set
    End Property
    ''' <summary>
    ''' ItemNum, ItemId, ItemCode, ItemQuantity, ItemUnitPrice, ItemDescription, ItemTaxable,
    ''' ItemUrl and ItemLocation are separate lists. The class never checks that they have the same
    ''' length, so a caller pairing entries by index must fill them in step.
    ''' </summary>
    Public Property ItemQuantity() As Object
        Get
            Return Me.m_ItemQuantity
        End Get
        Set(ByVal Value As Object)
            Me.m_ItemQuantity = Value
        End Set
    End Property
    ''' <summary>
    ''' ArrayList elements are Objects, so nothing forces the prices to be numbers. Each reader must
    ''' convert whatever element type the writer added.
    ''' </summary>
    Public Property ItemUnitPrice() As Object
        Get
            Return Me.m_ItemUnitPrice
        End Get
        Set(ByVal Value As Object)
            Me.m_ItemUnitPrice = Value
        End Set
    End Property
    Public Property ItemDescription() As Object
        Get
            Return Me.m_ItemDescription
        End Get
        Set(ByVal Value As Object)
            Me.m_ItemDescription = Value
        End Set
    End Property
    Public Property ItemTaxable() As Object
        Get
            Return Me.m_ItemTaxable
        End Get
        Set(ByVal Value As Object)
            Me.m_ItemTaxable = Value
        End Set
    End Property
    Public Property ItemUrl() As Object
        Get
            Return Me.m_ItemUrl
        End Get
        Set(ByVal Value As Object)
            Me.m_ItemUrl = Value
        End Set
    End Property
    Public Property ItemLocation() As Object
        Get
            Return Me.m_ItemLocation
        End Get
        Set(ByVal Value As Object)
            Me.m_ItemLocation = Value
        End Set
    End Property
    ''' <summary>
    ''' Money amounts such as Total, Discount, ShipCostTotal and TaxTotal are strings that the class
    ''' never adds up. Total is therefore never checked against the item lines, discount, shipping
    ''' or tax.
    ''' </summary>
    Public Property Total() As String
        Get
            Return Me.m_Total
        End Get
        Set(ByVal Value As String)
            Me.m_Total = Value
        End Set
    End Property
    Public Property Discount() As String
        Get
            Return Me.m_Discount
        End Get
        Set(ByVal Value As String)
            Me.m_Discount = Value
        End Set
    End Property
    Public Property Rep() As String
        Get
            Return Me.m_Rep
        End Get
        Set(ByVal Value As String)
            Me.m_Rep = Value
        End Set
    End Property
    Public Property Source() As String
        Get
            Return Me.m_Source
        End Get
        Set(ByVal Value As String)
            Me.m_Source = Value
        End Set
    End Property
    Public Property PO() As String
        Get
            Return Me.m_PO
        End Get
        Set(ByVal Value As String)
            Me.m_PO = Value
        End Set
    End Property
    Public Property Memo() As String
        Get
            Return Me.m_Memo
        End Get
        Set(ByVal Value As String)
            Me.m_Memo = Value
        End Set
    End Property
    Public Property ShipDate() As String
        Get
            Return Me.m_ShipDate
        End Get
        Set(ByVal Value As String)
            Me.m_ShipDate = Value
        End Set
    End Property
    Public Property ShipMethod() As String
        Get
            Return Me.m_ShipMethod
        End Get
        Set(ByVal Value As String)
            Me.m_ShipMethod = Value
        End Set
    End Property
    ''' <summary>
    ''' ShipMethod and ShipServiceLevel are separate free strings. No list of allowed values or
    ''' combinations is checked.
    ''' </summary>
    Public Property ShipServiceLevel() As String
        Get
            Return Me.m_ShipServiceLevel
        End Get
        Set(ByVal Value As String)
            Me.m_ShipServiceLevel = Value
        End Set
    End Property
    Public Property ShipCostTotal() As String
        Get
            Return Me.m_ShipCostTotal
        End Get
        Set(ByVal Value As String)
            Me.m_ShipCostTotal = Value
        End Set
    End Property
    ''' <summary>
    ''' Per-line shipping costs, held as an Object-typed ArrayList like the item lists. They are not
    ''' reconciled with the ShipCostTotal string.
    ''' </summary>
    Public Property ShipCostItem() As Object
        Get
            Return Me.m_ShipCostItem
        End Get
        Set(ByVal Value As Object)
            Me.m_ShipCostItem = Value
        End Set
    End Property
    ''' <summary>
    ''' This value, ShipDate and the c-prefixed date properties are plain strings that are never
    ''' parsed. Their format is set entirely by the code that fills them.
    ''' </summary>
    Public Property TransDate() As String
        Get
            Return Me.m_TransDate
        End Get
        Set(ByVal Value As String)
            Me.m_TransDate = Value
        End Set
    End Property
    Public Property LocationOrder() As String
        Get
            Return Me.m_LocationOrder
        End Get
        Set(ByVal Value As String)
            Me.m_LocationOrder = Value
        End Set
    End Property
    Public Property ShipTaxCode() As String
        Get
            Return Me.m_ShipTaxCode
        End Get
        Set(ByVal Value As String)
            Me.m_ShipTaxCode = Value
        End Set
    End Property
    ''' <summary>
    ''' A free string. No set of states or order of transitions is enforced, so any value may
    ''' replace any other.
    ''' </summary>
    Public Property Status() As String
        Get
            Return Me.m_Status
        End Get
        Set(ByVal Value As String)
            Me.m_Status = Value
        End Set
    End Property
    Public Property Department() As String
        Get
            Return Me.m_Department
        End Get
        Set(ByVal Value As String)
            Me.m_Department = Value
        End Set
    End Property
    Public Property cPurchaseDate() As String
        Get
            Return Me.m_cPurchaseDate
        End Get
        Set(ByVal Value As String)
            Me.m_cPurchaseDate = Value
        End Set
    End Property
    Public Property cPaymentDate() As String
        Get
            Return Me.m_cPaymentDate
        End Get
        Set(ByVal Value As String)
            Me.m_cPaymentDate = Value
        End Set
    End Property
    Public Property cDeliveryStartDate() As String
        Get
            Return Me.m_cDeliveryStartDate
        End Get
        Set(ByVal Value As String)
            Me.m_cDeliveryStartDate = Value
        End Set
    End Property
    Public Property cDeliveryEndDate() As String
        Get
            Return Me.m_cDeliveryEndDate
        End Get
        Set(ByVal Value As String)
            Me.m_cDeliveryEndDate = Value
        End Set
    End Property
    Public Property TaxTotal() As String
        Get
            Return Me.m_TaxTotal
        End Get
        Set(ByVal Value As String)
            Me.m_TaxTotal = Value
        End Set
    End Property
    ''' <summary>
    ''' BillingMatch, phone_contact and phone_match are only stored. The class does not compare
    ''' billing, shipping or phone fields to compute them.
    ''' </summary>
    Public Property BillingMatch() As String
        Get
            Return Me.m_BillingMatch
        End Get
        Set(ByVal Value As String)
            Me.m_BillingMatch = Value
        End Set
    End Property
    Public Property phone_contact() As String
        Get
            Return Me.m_phone_contact
        End Get
        Set(ByVal Value As String)
            Me.m_phone_contact = Value
        End Set
    End Property
    Public Property phone_match() As String
        Get
            Return Me.m_phone_match
        End Get
        Set(ByVal Value As String)
            Me.m_phone_match = Value
        End Set
    End Property
    ''' <summary>
    ''' Follows the same Object-over-ArrayList pattern as the item lists. A non-ArrayList value
    ''' fails on assignment, and the getter yields Nothing until a list is set.
    ''' </summary>
    Public Property OptionList() As Object
        Get
            Return Me.m_OptionList
        End Get
        Set(ByVal Value As Object)
            Me.m_OptionList = Value
        End Set
    End Property
    ''' <summary>
    ''' The ISA, GS, ST, GE and SE properties carry envelope values named after X12 interchange
    ''' elements. They are stored as given, with no padding to the fixed ISA field widths and no
    ''' format check. Whatever writes the envelope must apply those rules itself.
    ''' </summary>
    Public Property ISA05_InterchangeIDQualifierSender() As String
        Get
            Return m_ISA05_InterchangeIDQualifierSender
        End Get
        Set(ByVal value As String)
            m_ISA05_InterchangeIDQualifierSender = value
        End Set
    End Property
    Public Property ISA06_InterchangeSenderID() As String
        Get
            Return m_ISA06_InterchangeSenderID
        End Get
        Set(ByVal value As String)
            m_ISA06_InterchangeSenderID = value
        End Set
    End Property
    Public Property ISA07_InterchangeIDQualifierReceiver() As String
        Get
            Return m_ISA07_InterchangeIDQualifierReceiver
        End Get
        Set(ByVal value As String)
            m_ISA07_InterchangeIDQualifierReceiver = value
        End Set
    End Property
    Public Property ISA08_InterchangeReceiverID() As String
        Get
            Return m_ISA08_InterchangeReceiverID
        End Get
        Set(ByVal value As String)
            m_ISA08_InterchangeReceiverID = value
        End Set
    End Property
    Public Property ISA12_InterchangeControlVersionNumber() As String
        Get
            Return m_ISA12_InterchangeControlVersionNumber
        End Get
        Set(ByVal value As String)
            m_ISA12_InterchangeControlVersionNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Control numbers are strings, so leading zeros are kept. Nothing here generates or increments
    ''' them between orders.
    ''' </summary>
    Public Property ISA13_InterchangeControlNumber() As String
        Get
            Return m_ISA13_InterchangeControlNumber
        End Get
        Set(ByVal value As String)
            m_ISA13_InterchangeControlNumber = value
        End Set
    End Property
    Public Property ISA15_TestIndicator() As String
        Get
            Return m_ISA15_TestIndicator
        End Get
        Set(ByVal value As String)
            m_ISA15_TestIndicator = value
        End Set
    End Property
    Public Property GS06_GroupControlNumber() As String
        Get
            Return m_GS06_GroupControlNumber
        End Get
        Set(ByVal value As String)
            m_GS06_GroupControlNumber = value
        End Set
    End Property
    Public Property ST02_TransactionSetControlNumber() As String
        Get
            Return m_ST02_TransactionSetControlNumber
        End Get
        Set(ByVal value As String)
            m_ST02_TransactionSetControlNumber = value
        End Set
    End Property
    ''' <summary>
    ''' The class does no counting, so GE01 and SE01 must be set by the code that knows how many
    ''' transaction sets and segments it actually wrote.
    ''' </summary>
    Public Property GE01_NumberOfTransactionSets() As String
        Get
            Return m_GE01_NumberOfTransactionSets
        End Get
        Set(ByVal value As String)
            m_GE01_NumberOfTransactionSets = value
        End Set
    End Property
    Public Property SE01_NumberOfSegments() As String
        Get
            Return m_SE01_NumberOfSegments
        End Get
        Set(ByVal value As String)
            m_SE01_NumberOfSegments = value
        End Set
    End Property
    ''' <summary>
    ''' Default property, so an order can be indexed directly as order(i). Reading before any write
    ''' throws NullReferenceException because the array is still Nothing. Reading past the last
    ''' written slot throws IndexOutOfRangeException.
    ''' </summary>
    Default Public Property ItemList(ByVal Index As Integer) As ezItem
        Get
            Return Me.m_ItemList(Index)
        End Get
        Set(ByVal Value As ezItem)

            ' The array grows only when the target slot does not exist yet. ReDim Preserve sets
            ' the upper bound to Index, giving Index + 1 elements, and keeps the existing items.
            ' For a new order, setting index 3 creates four slots with 0 to 2 left as Nothing. A
            ' later write at index 1 just fills that slot and never shrinks the array.
            If Me.m_ItemList Is Nothing OrElse Me.m_ItemList.Length <= Index Then
                ReDim Preserve Me.m_ItemList(Index)
            End If
            ' A negative Index throws IndexOutOfRangeException here on either path. Writing
            ' Nothing is allowed and clears the slot without changing the array length.
            Me.m_ItemList(Index) = Value


        End Set
    End Property
    ''' <summary>
    ''' Class-level Dim fields are Private. Each string starts as an empty string rather than
    ''' Nothing, so calls such as Trim or Length on an unset value do not throw.
    ''' </summary>
    Dim m_BillFirstName As String = "", m_BillMiddleName As String = "", m_BillLastName As String = "", m_BillFullName As String = "", m_BillCompanyName As String = "", m_BillAddress1 As String = "", m_BillAddress2 As String = "", m_BillCity As String = "", m_BillState As String = "", m_BillZip As String = "", m_BillCountry As String = "", m_BillPhone As String = "", m_BillEmail As String = "", m_BillFax As String = ""
    Dim m_ShipFirstName As String = "", m_ShipMiddleName As String = "", m_ShipLastName As String = "", m_ShipFullName As String = "", m_ShipCompanyName As String = "", m_ShipAddress1 As String = "", m_ShipAddress2 As String = "", m_ShipCity As String = "", m_ShipState As String = "", m_ShipZip As String = "", m_ShipCountry As String = "", m_ShipPhone As String = "", m_ShipEmail As String = "", m_ShipFax As String = ""
    Dim m_Referer As String = ""
    Dim m_CCFirst As String = "", m_CCLast As String = "", m_CCAddress1 As String = "", m_CCAddress2 As String = "", m_CCCity As String = "", m_CCState As String = "", m_CCZip As String = "", m_CCCountry As String = "", m_CCNumber As String = "", m_CCExpire As String = "", m_CCCode As String = "", m_CCType As String = ""
    Dim m_Currency As String = ""
    Dim m_Other2 As String = "", m_Other3 As String = "", m_Other4 As String = "", m_Other5 As String = "", m_Other6 As String = "", m_Other7 As String = "", m_Other8 As String = "", m_Other9 As String = "", m_Other10 As String = ""
	Dim m_StoreAccountNumber As String = ""
    Dim m_Id As String = "", m_Time As String = "", m_NumericTime As String = ""
    ''' <summary>
    ''' The list fields have no initializer, so their properties return Nothing until a caller
    ''' assigns a list. Adding to a returned list without first assigning one throws
    ''' NullReferenceException.
    ''' </summary>
    Dim m_ItemNum As ArrayList
    Dim m_ItemId As ArrayList
    Dim m_ItemCode As ArrayList
    Dim m_ItemQuantity As ArrayList
    Dim m_ItemUnitPrice As ArrayList
    Dim m_ItemDescription As ArrayList
    Dim m_ItemTaxable As ArrayList
    Dim m_ItemUrl As ArrayList
    Dim m_ItemLocation As ArrayList
    Dim m_ShipCostItem As ArrayList
    Dim m_OptionList As ArrayList
    Dim m_Total As String = "", m_Discount As String = "", m_Rep As String = "", m_Source As String = "", m_PO As String = "", m_Memo As String = ""
    Dim m_Other11(), m_Other12(), m_Other13(), m_Other14() As String
    Dim m_ShipDate As String = "", m_ShipMethod As String = "", m_ShipServiceLevel As String = "", m_ShipCostTotal As String = "", m_TransDate As String = "", m_LocationOrder As String = "", m_ShipTaxCode As String = "", m_Status As String = "", m_Department As String = ""
    Dim m_cPurchaseDate As String = "", m_cPaymentDate As String = "", m_cDeliveryStartDate As String = "", m_cDeliveryEndDate As String = ""
    ''' <summary>
    ''' Created once per order at construction, so ObjectCustomer is Nothing only if a caller
    ''' assigns Nothing to it.
    ''' </summary>
    Dim m_ObjectCustomer As ezCustomer = New ezCustomer
    Dim m_TaxTotal As String = "", m_BillingMatch As String = "", m_phone_contact As String = "", m_phone_match As String = ""
    ''' <summary>
    ''' Starts as Nothing, and only the ItemList setter allocates it. Each growth by ReDim Preserve
    ''' allocates a new array and copies the old elements into it.
    ''' </summary>
    Dim m_ItemList As ezItem()
    Private m_ISA05_InterchangeIDQualifierSender As String = ""
    Private m_ISA06_InterchangeSenderID As String = ""
    Private m_ISA07_InterchangeIDQualifierReceiver As String = ""
    Private m_ISA08_InterchangeReceiverID As String = ""
    Private m_ISA12_InterchangeControlVersionNumber As String = ""
    Private m_ISA13_InterchangeControlNumber As String = ""
    Private m_ISA15_TestIndicator As String = ""
    Private m_GS06_GroupControlNumber As String = ""
    Private m_ST02_TransactionSetControlNumber As String = ""
    Private m_SE01_NumberOfSegments As String = ""
    Private m_GE01_NumberOfTransactionSets As String = ""
End Class
