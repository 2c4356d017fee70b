' Declares the enumerations that XmlSerializer maps to NetSuite schema types, and the delegate
' signatures raised when asynchronous web service calls complete. Each enum's XmlTypeAttribute
' ties it to one schema namespace (faults, support, scheduling, accounting, inventory and others).
' Because no member carries an XmlEnumAttribute, the serializer reads and writes each member's
' declared name as the XML text. A leading underscore is part of that name, so renaming, adding or
' removing a member changes what is sent or accepted on the wire. Each delegate takes the sender
' and an event-args type named after one service operation, so a handler must match that
' operation's args type.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices
    
    ''' <summary>
    ''' ERROR is bracketed because Error is a Visual Basic keyword; the brackets only escape it, so
    ''' the member name and its serialized text stay ERROR. The members have no underscore prefix
    ''' and sit in a faults namespace rather than a types namespace like the other enums, so they
    ''' serialize as ERROR, WARN and INFO. Their numeric values follow declaration order: ERROR is
    ''' 0, WARN is 1 and INFO is 2. Reordering the members changes those numbers for code that casts
    ''' to Integer, but the XML text is unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.faults_2025_2.platform.webservices.netsuite.com")>  _
    Public Enum StatusDetailType
        
        '''<remarks/>
        [ERROR]
        
        '''<remarks/>
        WARN
        
        '''<remarks/>
        INFO
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.support_2025_2.lists.webservices.netsuite.com")>  _
    Public Enum SupportCaseStatusStage
        
        '''<remarks/>
        _closed
        
        '''<remarks/>
        _escalated
        
        '''<remarks/>
        _open
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")>
    Public Enum TaskPriority

        '''<remarks/>
        _high

        '''<remarks/>
        _low

        '''<remarks/>
        _medium
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")>
    Public Enum TaskReminderMinutes

        '''<remarks/>
        _0minutes

        '''<remarks/>
        _10minutes

        '''<remarks/>
        _12hours

        '''<remarks/>
        _15minutes

        '''<remarks/>
        _1day

        '''<remarks/>
        _1hour

        '''<remarks/>
        _1week

        '''<remarks/>
        _2days

        '''<remarks/>
        _2hours

        '''<remarks/>
        _30minutes

        '''<remarks/>
        _3days

        '''<remarks/>
        _3hours

        '''<remarks/>
        _4hours

        '''<remarks/>
        _5hours

        '''<remarks/>
        _5minutes

        '''<remarks/>
        _8hours
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")>
    Public Enum TaskReminderType

        '''<remarks/>
        _eMail

        '''<remarks/>
        _popupWindow
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.scheduling_2025_2.activities.webservices.netsuite.com")>
    Public Enum TaskStatus

        '''<remarks/>
        _completed

        '''<remarks/>
        _inProgress

        '''<remarks/>
        _notStarted
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")>
    Public Enum TaxAcctType

        '''<remarks/>
        _sale

        '''<remarks/>
        _purchase
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.relationships_2025_2.lists.webservices.netsuite.com")>
    Public Enum TaxFractionUnit

        '''<remarks/>
        _001andBelow

        '''<remarks/>
        _01andBelow

        '''<remarks/>
        _100andBelow

        '''<remarks/>
        _10andBelow

        '''<remarks/>
        _1andBelow
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.relationships_2025_2.lists.webservices.netsuite.com")>
    Public Enum TaxRounding

        '''<remarks/>
        _roundDown

        '''<remarks/>
        _roundOff

        '''<remarks/>
        _roundUp
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")>
    Public Enum TermRecurrenceFrequency

        '''<remarks/>
        _annually

        '''<remarks/>
        _daily

        '''<remarks/>
        _monthly

        '''<remarks/>
        _weekly
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.filecabinet_2025_2.documents.webservices.netsuite.com")>
    Public Enum TextFileEncoding

        '''<remarks/>
        _big5

        '''<remarks/>
        _gb2312

        '''<remarks/>
        _gb18030

        '''<remarks/>
        _iso88591

        '''<remarks/>
        _macRoman

        '''<remarks/>
        _shiftJis

        '''<remarks/>
        _utf8

        '''<remarks/>
        _windows1252
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.employees_2025_2.transactions.webservices.netsuite.com")>
    Public Enum TimeBillTimeType

        '''<remarks/>
        _actualTime

        '''<remarks/>
        _allocatedTime

        '''<remarks/>
        _plannedTime
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")>
    Public Enum TimeItemTimeType

        '''<remarks/>
        _actualTime

        '''<remarks/>
        _plannedTime
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")>
    Public Enum TransactionBillVarianceStatus

        '''<remarks/>
        _journalNotPosted

        '''<remarks/>
        _journalPosted

        '''<remarks/>
        _noVariances
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.sales_2025_2.transactions.webservices.netsuite.com")>
    Public Enum TransactionPaymentEventHoldReason

        '''<remarks/>
        _amountExceedsMaximumAllowedAmount

        '''<remarks/>
        _authorizationDecline

        '''<remarks/>
        _cardExpired

        '''<remarks/>
        _cardInvalid

        '''<remarks/>
        _confirmationOfTheOperationIsPending

        '''<remarks/>
        _externalFraudRejection

        '''<remarks/>
        _externalFraudReview

        '''<remarks/>
        _failedToPrimeDevice

        '''<remarks/>
        _fatalError

        '''<remarks/>
        _forwardedToPayerAuthentication

        '''<remarks/>
        _forwardRequested

        '''<remarks/>
        _forwardToAuthenticateDevice

        '''<remarks/>
        _forwardToChallengeShopper

        '''<remarks/>
        _gatewayAsynchronousNotification

        '''<remarks/>
        _gatewayError

        '''<remarks/>
        _generalHold

        '''<remarks/>
        _generalReject

        '''<remarks/>
        _insufficientFunds

        '''<remarks/>
        _notRequired

        '''<remarks/>
        _operationWasSuccessful

        '''<remarks/>
        _operationWasTerminated

        '''<remarks/>
        _overridenBy

        '''<remarks/>
        _partnerDecline

        '''<remarks/>
        _paymentDeviceWasPrimed

        '''<remarks/>
        _paymentOperationWasCanceled

        '''<remarks/>
        _systemError

        '''<remarks/>
        _verbalAuthorizationRequested

        '''<remarks/>
        _verificationRejection

        '''<remarks/>
        _verificationRequired
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.sales_2025_2.transactions.webservices.netsuite.com")>
    Public Enum TransactionPaymentEventResult

        '''<remarks/>
        _accept

        '''<remarks/>
        _holdOverride

        '''<remarks/>
        _paymentHold

        '''<remarks/>
        _pending

        '''<remarks/>
        _reject
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.sales_2025_2.transactions.webservices.netsuite.com")>
    Public Enum TransactionPaymentEventType

        '''<remarks/>
        _authentication

        '''<remarks/>
        _authorization

        '''<remarks/>
        _captureAuthorization

        '''<remarks/>
        _credit

        '''<remarks/>
        _overrideHold

        '''<remarks/>
        _refreshAuthorization

        '''<remarks/>
        _refund

        '''<remarks/>
        _sale

        '''<remarks/>
        _voidAuthorization
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.inventory_2025_2.transactions.webservices.netsuite.com")>
    Public Enum TransferOrderItemCommitInventory

        '''<remarks/>
        _availableQty

        '''<remarks/>
        _completeQty

        '''<remarks/>
        _doNotCommit
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.inventory_2025_2.transactions.webservices.netsuite.com")>
    Public Enum TransferOrderOrderStatus

        '''<remarks/>
        _pendingApproval

        '''<remarks/>
        _pendingFulfillment

        '''<remarks/>
        _rejected

        '''<remarks/>
        _partiallyFulfilled

        '''<remarks/>
        _pendingReceiptPartFulfilled

        '''<remarks/>
        _pendingReceipt

        '''<remarks/>
        _received

        '''<remarks/>
        _closed

        '''<remarks/>
        _undefined
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.sales_2025_2.transactions.webservices.netsuite.com")>
    Public Enum UsageStatus

        '''<remarks/>
        _active

        '''<remarks/>
        _voided
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.purchases_2025_2.transactions.webservices.netsuite.com")>
    Public Enum VendorReturnAuthorizationOrderStatus

        '''<remarks/>
        _cancelled

        '''<remarks/>
        _closed

        '''<remarks/>
        _credited

        '''<remarks/>
        _partiallyReturned

        '''<remarks/>
        _pendingApproval

        '''<remarks/>
        _pendingCredit

        '''<remarks/>
        _pendingCreditPartiallyReturned

        '''<remarks/>
        _pendingReturn

        '''<remarks/>
        _undefined
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")>
    Public Enum VsoeDeferral

        '''<remarks/>
        _deferBundleUntilDelivered

        '''<remarks/>
        _deferUntilItemDelivered
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")>
    Public Enum VsoePermitDiscount

        '''<remarks/>
        _asAllowed

        '''<remarks/>
        _never
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")>
    Public Enum VsoeSopGroup

        '''<remarks/>
        _exclude

        '''<remarks/>
        _normal

        '''<remarks/>
        _software
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.inventory_2025_2.transactions.webservices.netsuite.com")>
    Public Enum WorkOrderItemItemCommitInventory

        '''<remarks/>
        _availableQty

        '''<remarks/>
        _completeQty

        '''<remarks/>
        _doNotCommit
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.inventory_2025_2.transactions.webservices.netsuite.com")>
    Public Enum WorkOrderOrderStatus

        '''<remarks/>
        _built

        '''<remarks/>
        _cancelled

        '''<remarks/>
        _closed

        '''<remarks/>
        _inProcess

        '''<remarks/>
        _planned

        '''<remarks/>
        _released

        '''<remarks/>
        _undefined
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.inventory_2025_2.transactions.webservices.netsuite.com")>
    Public Enum WorkOrderSchedulingMethod

        '''<remarks/>
        _backward

        '''<remarks/>
        _forward
    End Enum

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub addCompletedEventHandler(ByVal sender As Object, ByVal e As addCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub addListCompletedEventHandler(ByVal sender As Object, ByVal e As addListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub asyncAddListCompletedEventHandler(ByVal sender As Object, ByVal e As asyncAddListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub asyncDeleteListCompletedEventHandler(ByVal sender As Object, ByVal e As asyncDeleteListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub asyncGetListCompletedEventHandler(ByVal sender As Object, ByVal e As asyncGetListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub asyncInitializeListCompletedEventHandler(ByVal sender As Object, ByVal e As asyncInitializeListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub asyncSearchCompletedEventHandler(ByVal sender As Object, ByVal e As asyncSearchCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub asyncUpdateListCompletedEventHandler(ByVal sender As Object, ByVal e As asyncUpdateListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub asyncUpsertListCompletedEventHandler(ByVal sender As Object, ByVal e As asyncUpsertListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub attachCompletedEventHandler(ByVal sender As Object, ByVal e As attachCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub changeEmailCompletedEventHandler(ByVal sender As Object, ByVal e As changeEmailCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub changePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As changePasswordCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub checkAsyncStatusCompletedEventHandler(ByVal sender As Object, ByVal e As checkAsyncStatusCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub deleteCompletedEventHandler(ByVal sender As Object, ByVal e As deleteCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub deleteListCompletedEventHandler(ByVal sender As Object, ByVal e As deleteListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub detachCompletedEventHandler(ByVal sender As Object, ByVal e As detachCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getAccountGovernanceInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountGovernanceInfoCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getAllCompletedEventHandler(ByVal sender As Object, ByVal e As getAllCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getAsyncResultCompletedEventHandler(ByVal sender As Object, ByVal e As getAsyncResultCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getBudgetExchangeRateCompletedEventHandler(ByVal sender As Object, ByVal e As getBudgetExchangeRateCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getCompletedEventHandler(ByVal sender As Object, ByVal e As getCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getCurrencyRateCompletedEventHandler(ByVal sender As Object, ByVal e As getCurrencyRateCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getCustomizationIdCompletedEventHandler(ByVal sender As Object, ByVal e As getCustomizationIdCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getDataCenterUrlsCompletedEventHandler(ByVal sender As Object, ByVal e As getDataCenterUrlsCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getDeletedCompletedEventHandler(ByVal sender As Object, ByVal e As getDeletedCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getIntegrationGovernanceInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getIntegrationGovernanceInfoCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getItemAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As getItemAvailabilityCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getListCompletedEventHandler(ByVal sender As Object, ByVal e As getListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getPostingTransactionSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As getPostingTransactionSummaryCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getSavedSearchCompletedEventHandler(ByVal sender As Object, ByVal e As getSavedSearchCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getSelectValueCompletedEventHandler(ByVal sender As Object, ByVal e As getSelectValueCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub getServerTimeCompletedEventHandler(ByVal sender As Object, ByVal e As getServerTimeCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub initializeCompletedEventHandler(ByVal sender As Object, ByVal e As initializeCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub initializeListCompletedEventHandler(ByVal sender As Object, ByVal e As initializeListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub searchCompletedEventHandler(ByVal sender As Object, ByVal e As searchCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub searchMoreWithIdCompletedEventHandler(ByVal sender As Object, ByVal e As searchMoreWithIdCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub updateCompletedEventHandler(ByVal sender As Object, ByVal e As updateCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub updateInviteeStatusCompletedEventHandler(ByVal sender As Object, ByVal e As updateInviteeStatusCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub updateInviteeStatusListCompletedEventHandler(ByVal sender As Object, ByVal e As updateInviteeStatusListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub updateListCompletedEventHandler(ByVal sender As Object, ByVal e As updateListCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub upsertCompletedEventHandler(ByVal sender As Object, ByVal e As upsertCompletedEventArgs)

    '''<remarks/>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>
    Public Delegate Sub upsertListCompletedEventHandler(ByVal sender As Object, ByVal e As upsertListCompletedEventArgs)

End Namespace
