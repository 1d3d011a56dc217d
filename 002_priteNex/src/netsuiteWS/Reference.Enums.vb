Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum GetAllRecordType

        '''<remarks/>
        budgetCategory

        '''<remarks/>
        campaignCategory

        '''<remarks/>
        campaignChannel

        '''<remarks/>
        campaignFamily

        '''<remarks/>
        campaignOffer

        '''<remarks/>
        campaignSearchEngine

        '''<remarks/>
        campaignSubscription

        '''<remarks/>
        campaignVertical

        '''<remarks/>
        costCategory

        '''<remarks/>
        currency

        '''<remarks/>
        leadSource

        '''<remarks/>
        salesTaxItem

        '''<remarks/>
        state

        '''<remarks/>
        supportCaseIssue

        '''<remarks/>
        supportCaseOrigin

        '''<remarks/>
        supportCasePriority

        '''<remarks/>
        supportCaseStatus

        '''<remarks/>
        supportCaseType

        '''<remarks/>
        taxAcct

        '''<remarks/>
        taxGroup

        '''<remarks/>
        taxType

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum GetCustomizationType

        '''<remarks/>
        crmCustomField

        '''<remarks/>
        customList

        '''<remarks/>
        customRecordType

        '''<remarks/>
        entityCustomField

        '''<remarks/>
        itemCustomField

        '''<remarks/>
        itemNumberCustomField

        '''<remarks/>
        itemOptionCustomField

        '''<remarks/>
        otherCustomField

        '''<remarks/>
        transactionBodyCustomField

        '''<remarks/>
        transactionColumnCustomField

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum GetSelectValueFilterOperator

        '''<remarks/>
        contains

        '''<remarks/>
        [is]

        '''<remarks/>
        startsWith

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum InitializeAuxRefType

        '''<remarks/>
        estimate

        '''<remarks/>
        opportunity

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum InitializeRefType

        '''<remarks/>
        assemblyBuild

        '''<remarks/>
        assemblyItem

        '''<remarks/>
        cashSale

        '''<remarks/>
        creditMemo

        '''<remarks/>
        customer

        '''<remarks/>
        customerPayment

        '''<remarks/>
        employee

        '''<remarks/>
        estimate

        '''<remarks/>
        invoice

        '''<remarks/>
        job

        '''<remarks/>
        lotNumberedAssemblyItem

        '''<remarks/>
        opportunity

        '''<remarks/>
        purchaseOrder

        '''<remarks/>
        returnAuthorization

        '''<remarks/>
        salesOrder

        '''<remarks/>
        serializedAssemblyItem

        '''<remarks/>
        transferOrder

        '''<remarks/>
        vendor

        '''<remarks/>
        vendorBill

        '''<remarks/>
        vendorReturnAuthorization

        '''<remarks/>
        workOrder

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum InitializeType

        '''<remarks/>
        assemblyBuild

        '''<remarks/>
        assemblyUnbuild

        '''<remarks/>
        cashRefund

        '''<remarks/>
        cashSale

        '''<remarks/>
        creditMemo

        '''<remarks/>
        customerPayment

        '''<remarks/>
        customerRefund

        '''<remarks/>
        depositApplication

        '''<remarks/>
        estimate

        '''<remarks/>
        invoice

        '''<remarks/>
        itemFulfillment

        '''<remarks/>
        itemReceipt

        '''<remarks/>
        purchaseOrder

        '''<remarks/>
        returnAuthorization

        '''<remarks/>
        salesOrder

        '''<remarks/>
        vendorBill

        '''<remarks/>
        vendorCredit

        '''<remarks/>
        vendorPayment

        '''<remarks/>
        vendorReturnAuthorization

        '''<remarks/>
        workOrder

        '''<remarks/>
        workOrderClose

        '''<remarks/>
        workOrderCompletion

        '''<remarks/>
        workOrderIssue

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum RecordType

        '''<remarks/>
        account

        '''<remarks/>
        accountingBook

        '''<remarks/>
        accountingBookBinding

        '''<remarks/>
        accountingPeriod

        '''<remarks/>
        advInterCompanyJournalEntry

        '''<remarks/>
        assemblyBuild

        '''<remarks/>
        assemblyItem

        '''<remarks/>
        assemblyUnbuild

        '''<remarks/>
        billingAccount

        '''<remarks/>
        billingSchedule

        '''<remarks/>
        bin

        '''<remarks/>
        binTransfer

        '''<remarks/>
        binWorksheet

        '''<remarks/>
        budget

        '''<remarks/>
        budgetCategory

        '''<remarks/>
        budgetExchangeRate

        '''<remarks/>
        calendarEvent

        '''<remarks/>
        campaign

        '''<remarks/>
        campaignAudience

        '''<remarks/>
        campaignCategory

        '''<remarks/>
        campaignChannel

        '''<remarks/>
        campaignFamily

        '''<remarks/>
        campaignOffer

        '''<remarks/>
        campaignResponse

        '''<remarks/>
        campaignSearchEngine

        '''<remarks/>
        campaignSubscription

        '''<remarks/>
        campaignVertical

        '''<remarks/>
        cashRefund

        '''<remarks/>
        cashSale

        '''<remarks/>
        charge

        '''<remarks/>
        check

        '''<remarks/>
        classification

        '''<remarks/>
        consolidatedExchangeRate

        '''<remarks/>
        contact

        '''<remarks/>
        contactCategory

        '''<remarks/>
        contactRole

        '''<remarks/>
        costCategory

        '''<remarks/>
        couponCode

        '''<remarks/>
        creditMemo

        '''<remarks/>
        crmCustomField

        '''<remarks/>
        currency

        '''<remarks/>
        currencyRate

        '''<remarks/>
        customList

        '''<remarks/>
        customRecord

        '''<remarks/>
        customRecordCustomField

        '''<remarks/>
        customRecordType

        '''<remarks/>
        customTransaction

        '''<remarks/>
        customTransactionType

        '''<remarks/>
        customer

        '''<remarks/>
        customerCategory

        '''<remarks/>
        customerDeposit

        '''<remarks/>
        customerMessage

        '''<remarks/>
        customerPayment

        '''<remarks/>
        customerRefund

        '''<remarks/>
        customerStatus

        '''<remarks/>
        department

        '''<remarks/>
        deposit

        '''<remarks/>
        depositApplication

        '''<remarks/>
        descriptionItem

        '''<remarks/>
        discountItem

        '''<remarks/>
        downloadItem

        '''<remarks/>
        employee

        '''<remarks/>
        entityCustomField

        '''<remarks/>
        entityGroup

        '''<remarks/>
        estimate

        '''<remarks/>
        expenseCategory

        '''<remarks/>
        expenseReport

        '''<remarks/>
        fairValuePrice

        '''<remarks/>
        file

        '''<remarks/>
        folder

        '''<remarks/>
        giftCertificate

        '''<remarks/>
        giftCertificateItem

        '''<remarks/>
        globalAccountMapping

        '''<remarks/>
        interCompanyJournalEntry

        '''<remarks/>
        interCompanyTransferOrder

        '''<remarks/>
        inventoryAdjustment

        '''<remarks/>
        inventoryCostRevaluation

        '''<remarks/>
        inventoryDetail

        '''<remarks/>
        inventoryItem

        '''<remarks/>
        inventoryNumber

        '''<remarks/>
        inventoryTransfer

        '''<remarks/>
        invoice

        '''<remarks/>
        issue

        '''<remarks/>
        itemAccountMapping

        '''<remarks/>
        itemCustomField

        '''<remarks/>
        itemDemandPlan

        '''<remarks/>
        itemFulfillment

        '''<remarks/>
        itemGroup

        '''<remarks/>
        itemNumberCustomField

        '''<remarks/>
        itemOptionCustomField

        '''<remarks/>
        itemReceipt

        '''<remarks/>
        itemRevision

        '''<remarks/>
        itemSupplyPlan

        '''<remarks/>
        job

        '''<remarks/>
        jobStatus

        '''<remarks/>
        jobType

        '''<remarks/>
        journalEntry

        '''<remarks/>
        kitItem

        '''<remarks/>
        landedCost

        '''<remarks/>
        lead

        '''<remarks/>
        location

        '''<remarks/>
        lotNumberedAssemblyItem

        '''<remarks/>
        lotNumberedInventoryItem

        '''<remarks/>
        manufacturingCostTemplate

        '''<remarks/>
        manufacturingOperationTask

        '''<remarks/>
        manufacturingRouting

        '''<remarks/>
        markupItem

        '''<remarks/>
        message

        '''<remarks/>
        nexus

        '''<remarks/>
        nonInventoryPurchaseItem

        '''<remarks/>
        nonInventoryResaleItem

        '''<remarks/>
        nonInventorySaleItem

        '''<remarks/>
        note

        '''<remarks/>
        noteType

        '''<remarks/>
        opportunity

        '''<remarks/>
        otherChargePurchaseItem

        '''<remarks/>
        otherChargeResaleItem

        '''<remarks/>
        otherChargeSaleItem

        '''<remarks/>
        otherCustomField

        '''<remarks/>
        otherNameCategory

        '''<remarks/>
        partner

        '''<remarks/>
        partnerCategory

        '''<remarks/>
        paycheckJournal

        '''<remarks/>
        paymentItem

        '''<remarks/>
        paymentMethod

        '''<remarks/>
        payrollItem

        '''<remarks/>
        periodEndJournal

        '''<remarks/>
        phoneCall

        '''<remarks/>
        priceLevel

        '''<remarks/>
        pricingGroup

        '''<remarks/>
        projectExpenseType

        '''<remarks/>
        projectTask

        '''<remarks/>
        projectTaskAssignment

        '''<remarks/>
        projectTemplate

        '''<remarks/>
        promotionCode

        '''<remarks/>
        prospect

        '''<remarks/>
        purchaseOrder

        '''<remarks/>
        purchaseRequisition

        '''<remarks/>
        reallocateItem

        '''<remarks/>
        resourceAllocation

        '''<remarks/>
        returnAuthorization

        '''<remarks/>
        revRecSchedule

        '''<remarks/>
        revRecTemplate

        '''<remarks/>
        salesOrder

        '''<remarks/>
        salesRole

        '''<remarks/>
        salesTaxItem

        '''<remarks/>
        serializedAssemblyItem

        '''<remarks/>
        serializedInventoryItem

        '''<remarks/>
        servicePurchaseItem

        '''<remarks/>
        serviceResaleItem

        '''<remarks/>
        serviceSaleItem

        '''<remarks/>
        siteCategory

        '''<remarks/>
        solution

        '''<remarks/>
        state

        '''<remarks/>
        statisticalJournalEntry

        '''<remarks/>
        subsidiary

        '''<remarks/>
        subtotalItem

        '''<remarks/>
        supportCase

        '''<remarks/>
        supportCaseIssue

        '''<remarks/>
        supportCaseOrigin

        '''<remarks/>
        supportCasePriority

        '''<remarks/>
        supportCaseStatus

        '''<remarks/>
        supportCaseType

        '''<remarks/>
        task

        '''<remarks/>
        taxAcct

        '''<remarks/>
        taxGroup

        '''<remarks/>
        taxType

        '''<remarks/>
        term

        '''<remarks/>
        timeBill

        '''<remarks/>
        timeEntry

        '''<remarks/>
        timeSheet

        '''<remarks/>
        topic

        '''<remarks/>
        transferOrder

        '''<remarks/>
        transactionBodyCustomField

        '''<remarks/>
        transactionColumnCustomField

        '''<remarks/>
        unitsType

        '''<remarks/>
        usage

        '''<remarks/>
        vendor

        '''<remarks/>
        vendorBill

        '''<remarks/>
        vendorCategory

        '''<remarks/>
        vendorCredit

        '''<remarks/>
        vendorPayment

        '''<remarks/>
        vendorReturnAuthorization

        '''<remarks/>
        winLossReason

        '''<remarks/>
        workOrder

        '''<remarks/>
        workOrderClose

        '''<remarks/>
        workOrderCompletion

        '''<remarks/>
        workOrderIssue

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchDate

        '''<remarks/>
        fiscalHalfBeforeLast

        '''<remarks/>
        fiscalQuarterBeforeLast

        '''<remarks/>
        fiscalYearBeforeLast

        '''<remarks/>
        lastBusinessWeek

        '''<remarks/>
        lastFiscalHalf

        '''<remarks/>
        lastFiscalQuarter

        '''<remarks/>
        lastFiscalYear

        '''<remarks/>
        lastMonth

        '''<remarks/>
        lastMonthToDate

        '''<remarks/>
        lastRollingHalf

        '''<remarks/>
        lastRollingQuarter

        '''<remarks/>
        lastRollingYear

        '''<remarks/>
        lastWeek

        '''<remarks/>
        lastWeekToDate

        '''<remarks/>
        nextBusinessWeek

        '''<remarks/>
        nextFiscalHalf

        '''<remarks/>
        nextFiscalQuarter

        '''<remarks/>
        nextFiscalYear

        '''<remarks/>
        nextFourWeeks

        '''<remarks/>
        nextMonth

        '''<remarks/>
        nextWeek

        '''<remarks/>
        ninetyDaysAgo

        '''<remarks/>
        ninetyDaysFromNow

        '''<remarks/>
        previousOneDay

        '''<remarks/>
        previousOneHalf

        '''<remarks/>
        previousOneMonth

        '''<remarks/>
        previousOneQuarter

        '''<remarks/>
        previousOneWeek

        '''<remarks/>
        previousOneYear

        '''<remarks/>
        sixtyDaysAgo

        '''<remarks/>
        sixtyDaysFromNow

        '''<remarks/>
        thirtyDaysAgo

        '''<remarks/>
        thirtyDaysFromNow

        '''<remarks/>
        thisBusinessWeek

        '''<remarks/>
        thisFiscalHalf

        '''<remarks/>
        thisFiscalHalfToDate

        '''<remarks/>
        thisFiscalQuarter

        '''<remarks/>
        thisFiscalQuarterToDate

        '''<remarks/>
        thisFiscalYear

        '''<remarks/>
        thisFiscalYearToDate

        '''<remarks/>
        thisMonth

        '''<remarks/>
        thisMonthToDate

        '''<remarks/>
        thisRollingHalf

        '''<remarks/>
        thisRollingQuarter

        '''<remarks/>
        thisRollingYear

        '''<remarks/>
        thisWeek

        '''<remarks/>
        thisWeekToDate

        '''<remarks/>
        thisYear

        '''<remarks/>
        today

        '''<remarks/>
        tomorrow

        '''<remarks/>
        weekAfterNext

        '''<remarks/>
        weekBeforeLast

        '''<remarks/>
        yesterday

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchDateFieldOperator

        '''<remarks/>
        after

        '''<remarks/>
        before

        '''<remarks/>
        empty

        '''<remarks/>
        notAfter

        '''<remarks/>
        notBefore

        '''<remarks/>
        notEmpty

        '''<remarks/>
        notOn

        '''<remarks/>
        notOnOrAfter

        '''<remarks/>
        notOnOrBefore

        '''<remarks/>
        notWithin

        '''<remarks/>
        [on]

        '''<remarks/>
        onOrAfter

        '''<remarks/>
        onOrBefore

        '''<remarks/>
        within

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchDoubleFieldOperator

        '''<remarks/>
        between

        '''<remarks/>
        empty

        '''<remarks/>
        equalTo

        '''<remarks/>
        greaterThan

        '''<remarks/>
        greaterThanOrEqualTo

        '''<remarks/>
        lessThan

        '''<remarks/>
        lessThanOrEqualTo

        '''<remarks/>
        notBetween

        '''<remarks/>
        notEmpty

        '''<remarks/>
        notEqualTo

        '''<remarks/>
        notGreaterThan

        '''<remarks/>
        notGreaterThanOrEqualTo

        '''<remarks/>
        notLessThan

        '''<remarks/>
        notLessThanOrEqualTo

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchEnumMultiSelectFieldOperator

        '''<remarks/>
        anyOf

        '''<remarks/>
        noneOf

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchLongFieldOperator

        '''<remarks/>
        between

        '''<remarks/>
        empty

        '''<remarks/>
        equalTo

        '''<remarks/>
        greaterThan

        '''<remarks/>
        greaterThanOrEqualTo

        '''<remarks/>
        lessThan

        '''<remarks/>
        lessThanOrEqualTo

        '''<remarks/>
        notBetween

        '''<remarks/>
        notEmpty

        '''<remarks/>
        notEqualTo

        '''<remarks/>
        notGreaterThan

        '''<remarks/>
        notGreaterThanOrEqualTo

        '''<remarks/>
        notLessThan

        '''<remarks/>
        notLessThanOrEqualTo

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchMultiSelectFieldOperator

        '''<remarks/>
        anyOf

        '''<remarks/>
        noneOf

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchRecordType

        '''<remarks/>
        account

        '''<remarks/>
        accountingPeriod

        '''<remarks/>
        address

        '''<remarks/>
        billingAccount

        '''<remarks/>
        billingSchedule

        '''<remarks/>
        bin

        '''<remarks/>
        budget

        '''<remarks/>
        calendarEvent

        '''<remarks/>
        campaign

        '''<remarks/>
        charge

        '''<remarks/>
        classification

        '''<remarks/>
        contact

        '''<remarks/>
        contactCategory

        '''<remarks/>
        contactRole

        '''<remarks/>
        costCategory

        '''<remarks/>
        couponCode

        '''<remarks/>
        currencyRate

        '''<remarks/>
        customList

        '''<remarks/>
        customRecord

        '''<remarks/>
        customer

        '''<remarks/>
        customerCategory

        '''<remarks/>
        customerMessage

        '''<remarks/>
        customerStatus

        '''<remarks/>
        department

        '''<remarks/>
        employee

        '''<remarks/>
        entityGroup

        '''<remarks/>
        expenseCategory

        '''<remarks/>
        fairValuePrice

        '''<remarks/>
        file

        '''<remarks/>
        folder

        '''<remarks/>
        giftCertificate

        '''<remarks/>
        globalAccountMapping

        '''<remarks/>
        groupMember

        '''<remarks/>
        inventoryDetail

        '''<remarks/>
        inventoryNumber

        '''<remarks/>
        inventoryNumberBin

        '''<remarks/>
        issue

        '''<remarks/>
        item

        '''<remarks/>
        itemAccountMapping

        '''<remarks/>
        itemBinNumber

        '''<remarks/>
        itemDemandPlan

        '''<remarks/>
        itemRevision

        '''<remarks/>
        itemSupplyPlan

        '''<remarks/>
        job

        '''<remarks/>
        jobStatus

        '''<remarks/>
        jobType

        '''<remarks/>
        location

        '''<remarks/>
        manufacturingCostTemplate

        '''<remarks/>
        manufacturingOperationTask

        '''<remarks/>
        manufacturingRouting

        '''<remarks/>
        message

        '''<remarks/>
        nexus

        '''<remarks/>
        note

        '''<remarks/>
        noteType

        '''<remarks/>
        opportunity

        '''<remarks/>
        originatingLead

        '''<remarks/>
        otherNameCategory

        '''<remarks/>
        partner

        '''<remarks/>
        partnerCategory

        '''<remarks/>
        paymentMethod

        '''<remarks/>
        payrollItem

        '''<remarks/>
        phoneCall

        '''<remarks/>
        priceLevel

        '''<remarks/>
        pricing

        '''<remarks/>
        pricingGroup

        '''<remarks/>
        projectTask

        '''<remarks/>
        projectTaskAssignment

        '''<remarks/>
        promotionCode

        '''<remarks/>
        resourceAllocation

        '''<remarks/>
        revRecSchedule

        '''<remarks/>
        revRecTemplate

        '''<remarks/>
        salesRole

        '''<remarks/>
        siteCategory

        '''<remarks/>
        solution

        '''<remarks/>
        subsidiary

        '''<remarks/>
        supportCase

        '''<remarks/>
        task

        '''<remarks/>
        term

        '''<remarks/>
        timeBill

        '''<remarks/>
        timeEntry

        '''<remarks/>
        timeSheet

        '''<remarks/>
        topic

        '''<remarks/>
        transaction

        '''<remarks/>
        unitsType

        '''<remarks/>
        usage

        '''<remarks/>
        vendor

        '''<remarks/>
        vendorCategory

        '''<remarks/>
        winLossReason

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchStringFieldOperator

        '''<remarks/>
        contains

        '''<remarks/>
        doesNotContain

        '''<remarks/>
        doesNotStartWith

        '''<remarks/>
        empty

        '''<remarks/>
        hasKeywords

        '''<remarks/>
        [is]

        '''<remarks/>
        [isNot]

        '''<remarks/>
        notEmpty

        '''<remarks/>
        startsWith

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum SearchTextNumberFieldOperator

        '''<remarks/>
        between

        '''<remarks/>
        empty

        '''<remarks/>
        equalTo

        '''<remarks/>
        greaterThan

        '''<remarks/>
        greaterThanOrEqualTo

        '''<remarks/>
        lessThan

        '''<remarks/>
        lessThanOrEqualTo

        '''<remarks/>
        notBetween

        '''<remarks/>
        notEmpty

        '''<remarks/>
        notEqualTo

        '''<remarks/>
        notGreaterThan

        '''<remarks/>
        notGreaterThanOrEqualTo

        '''<remarks/>
        notLessThan

        '''<remarks/>
        notLessThanOrEqualTo

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.core_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum StatusDetailType

        '''<remarks/>
        [ERROR]

        '''<remarks/>
        WARN

        '''<remarks/>
        INFO

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.faults_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum StatusDetailCodeType

        '''<remarks/>
        ABORT_SEARCH_EXCEEDED_MAX_TIME

        '''<remarks/>
        ABORT_UPLOAD_VIRUS_DETECTED

        '''<remarks/>
        ACCESS_DENIED

        '''<remarks/>
        ACCOUNTING_PERIOD_CLOSED

        '''<remarks/>
        ACCT_DISABLED

        '''<remarks/>
        ACCT_NEEDS_CAMPAIGN_PROVISION

        '''<remarks/>
        ACCT_NOT_CREATED

        '''<remarks/>
        ACCT_PERIOD_SETUP_REQD

        '''<remarks/>
        ACCT_REQD

        '''<remarks/>
        ACCT_TEMP_UNAVAILABLE

        '''<remarks/>
        ADDRESS_LINE_1_REQD

        '''<remarks/>
        ALREADY_IN_INVT

        '''<remarks/>
        AMT_DISALLWD

        '''<remarks/>
        AMT_EXCEEDS_APPROVAL_LIMIT

        '''<remarks/>
        APPROVAL_PERMS_REQD

        '''<remarks/>
        ASSIGNEE_REQD

        '''<remarks/>
        ATTACH_SIZE_EXCEEDED

        '''<remarks/>
        BILLING_SCHDUL_INVALID_RECURRENCE

        '''<remarks/>
        CALENDAR_PREFS_REQD

        '''<remarks/>
        CANNOT_RESET_PASSWORD

        '''<remarks/>
        CANT_ACCESS_FIELD

        '''<remarks/>
        CANT_ADD_LINE

        '''<remarks/>
        CANT_CHANGE_ACCT_TYPE

        '''<remarks/>
        CANT_CHANGE_CONTACT_RESTRICTION

        '''<remarks/>
        CANT_CHANGE_IP_ADDRESS

        '''<remarks/>
        CANT_CHANGE_TASK_LINK

        '''<remarks/>
        CANT_CHG_POSTED_BILL_VRNC

        '''<remarks/>
        CANT_CREATE_FILES

        '''<remarks/>
        CANT_CREATE_NON_UNIQUE_RCRD

        '''<remarks/>
        CANT_CREATE_PO

        '''<remarks/>
        CANT_DELETE_ACCT

        '''<remarks/>
        CANT_DELETE_CATEGORY

        '''<remarks/>
        CANT_DELETE_CUSTOM_FIELD

        '''<remarks/>
        CANT_DELETE_FLDR

        '''<remarks/>
        CANT_DELETE_INVT_ITEM

        '''<remarks/>
        CANT_DELETE_ITEM

        '''<remarks/>
        CANT_DELETE_ITEM_LOCATION

        '''<remarks/>
        CANT_DELETE_LOCATION

        '''<remarks/>
        CANT_DELETE_RECORD

        '''<remarks/>
        CANT_DELETE_SUBLIST_LINE

        '''<remarks/>
        CANT_DELETE_TRANS

        '''<remarks/>
        CANT_DELETE_UPDATED_RCRD

        '''<remarks/>
        CANT_DISABLE_SSO

        '''<remarks/>
        CANT_FIND_BUG

        '''<remarks/>
        CANT_FIND_RCRD

        '''<remarks/>
        CANT_FIND_SAVED_IMPORT

        '''<remarks/>
        CANT_FIND_TEMPLATE

        '''<remarks/>
        CANT_FULFILL_ITEM

        '''<remarks/>
        CANT_LOAD_SAVED_SEARCH

        '''<remarks/>
        CANT_MARK_SHIPPED

        '''<remarks/>
        CANT_MODIFY_APPRVD_TIME

        '''<remarks/>
        CANT_MODIFY_FULFILLED_ITEM

        '''<remarks/>
        CANT_MODIFY_ISSUE_STATUS

        '''<remarks/>
        CANT_MODIFY_LOCKED_FIELD

        '''<remarks/>
        CANT_MODIFY_PARENT

        '''<remarks/>
        CANT_MODIFY_SUB

        '''<remarks/>
        CANT_MODIFY_TEMPL

        '''<remarks/>
        CANT_PAY_ACCT

        '''<remarks/>
        CANT_PRINT_EMPTY

        '''<remarks/>
        CANT_RECEIVE_ITEM

        '''<remarks/>
        CANT_REMOVE_SUBTAB

        '''<remarks/>
        CANT_REVERSE_AUTH

        '''<remarks/>
        CANT_SET_CLOSED_TRANSACTION_STATUS

        '''<remarks/>
        CANT_SET_INTERNALID

        '''<remarks/>
        CANT_SET_STATUS

        '''<remarks/>
        CANT_UPDATE_ACCTNG_PRD

        '''<remarks/>
        CANT_UPDATE_AMT

        '''<remarks/>
        CANT_UPDATE_FLDR

        '''<remarks/>
        CANT_UPDATE_PRODUCT_FEED

        '''<remarks/>
        CANT_UPDATE_RECRD_HAS_CHANGED

        '''<remarks/>
        CANT_UPDATE_STATUS

        '''<remarks/>
        CASE_ALREADY_ASSIGNED

        '''<remarks/>
        CASE_NOT_GROUP_MEMBER

        '''<remarks/>
        CASH_SALE_EDIT_DISALLWD

        '''<remarks/>
        CHARS_NOT_ALLWD_IN_VALUE

        '''<remarks/>
        CHECKOUT_EMAIL_REQD

        '''<remarks/>
        CLOSED_TRAN_PRD

        '''<remarks/>
        CONCURRENT_REQUEST_LIMIT_EXCEEDED

        '''<remarks/>
        CREDIT_CARD_REQD

        '''<remarks/>
        CURRENCY_REQD

        '''<remarks/>
        CUSTOMER_REQD

        '''<remarks/>
        CUSTOM_FIELD_KEY_REQD

        '''<remarks/>
        CUSTOM_RECORD_KEY_REQD

        '''<remarks/>
        CUST_ARLEADY_HAS_ACCT

        '''<remarks/>
        DATE_PRD_MISMATCH

        '''<remarks/>
        DEFAULT_EXPENSE_ACCT_REQD

        '''<remarks/>
        DEFAULT_LIAB_ACCT_REQD

        '''<remarks/>
        DEPT_IN_USE

        '''<remarks/>
        DUP_ACCT_NAME

        '''<remarks/>
        DUP_ACCT_NUM

        '''<remarks/>
        DUP_CATEGORY

        '''<remarks/>
        DUP_CSTM_FIELD

        '''<remarks/>
        DUP_CSTM_LIST

        '''<remarks/>
        DUP_CSTM_RCRD

        '''<remarks/>
        DUP_EMPL_EMAIL

        '''<remarks/>
        DUP_ENTITY

        '''<remarks/>
        DUP_ENTITY_EMAIL

        '''<remarks/>
        DUP_ENTITY_NAME

        '''<remarks/>
        DUP_FEDEX_ACCT_NUM

        '''<remarks/>
        DUP_IP_ADDRESS

        '''<remarks/>
        DUP_ITEM

        '''<remarks/>
        DUP_ITEM_NAME

        '''<remarks/>
        DUP_ITEM_OPTION

        '''<remarks/>
        DUP_MATRIX_OPTN_ABBRV

        '''<remarks/>
        DUP_NAME

        '''<remarks/>
        DUP_RCRD

        '''<remarks/>
        DUP_SALES_TAX_ITEM

        '''<remarks/>
        DUP_TRANS

        '''<remarks/>
        DUP_VENDOR_NAME

        '''<remarks/>
        EMAIL_ADDRS_REQD

        '''<remarks/>
        EMAIL_REQD

        '''<remarks/>
        EMPLOYEE_REQD

        '''<remarks/>
        END_DATE_REQD

        '''<remarks/>
        ENTITY_REQD

        '''<remarks/>
        ERROR_IN_TERMS

        '''<remarks/>
        EXCEEDED_MAX_CONCURRENT_RQST

        '''<remarks/>
        EXCEEDED_MAX_EMAILS

        '''<remarks/>
        EXCEEDED_MAX_RECORDS

        '''<remarks/>
        EXCEEDED_MAX_SHIP_PACKAGE

        '''<remarks/>
        EXCEEDED_MAX_TIME

        '''<remarks/>
        EXCEEDED_PER_TRANS_MAX

        '''<remarks/>
        EXCEEDED_RQST_SIZE_LIMIT

        '''<remarks/>
        EXCEEDED_USAGE_LIMIT

        '''<remarks/>
        EXPIRED_SEARCH_CRITERIA

        '''<remarks/>
        FEATURE_DISABLED

        '''<remarks/>
        FEATURE_UNAVAILABLE

        '''<remarks/>
        FIELD_CALL_DATE_REQD

        '''<remarks/>
        FIELD_DEFN_REQD

        '''<remarks/>
        FIELD_NOT_SETTABLE_ON_ADD

        '''<remarks/>
        FIELD_PARAM_REQD

        '''<remarks/>
        FILE_ALREADY_EXISTS

        '''<remarks/>
        FILE_MISSING

        '''<remarks/>
        FILE_NOT_DOWNLOADABLE

        '''<remarks/>
        FILE_NOT_FOUND

        '''<remarks/>
        FILE_REQD

        '''<remarks/>
        FIRST_LAST_NAMES_REQD

        '''<remarks/>
        FIRST_QTY_BUCKET_MUST_BE_ZERO

        '''<remarks/>
        FLD_VALUE_REQD

        '''<remarks/>
        FLD_VALUE_TOO_LARGE

        '''<remarks/>
        FOLDER_ALREADY_EXISTS

        '''<remarks/>
        FULFILL_REQ_FEATURE_DISABLED

        '''<remarks/>
        FULFILL_REQ_PARAMS_REQD

        '''<remarks/>
        GENERAL_ERROR

        '''<remarks/>
        GIFT_CERT_AMT_EXCEED

        '''<remarks/>
        GIFT_CERT_CODE_REQD

        '''<remarks/>
        GIFT_CERT_INVALID_NUM

        '''<remarks/>
        ILLEGAL_PERIOD_STRUCTURE

        '''<remarks/>
        INACTIVE_CC_PROFILE

        '''<remarks/>
        INACTIVE_RCRD_FOR_ROLE

        '''<remarks/>
        INCOMPATIBLE_ACCT_CHANGE

        '''<remarks/>
        INCOMPLETE_BILLING_ADDR

        '''<remarks/>
        INCOMPLETE_FILE_UPLOAD

        '''<remarks/>
        INFINITE_LOOP_DETECTED

        '''<remarks/>
        INSTALL_SCRIPT_ERROR

        '''<remarks/>
        INSUFFICIENT_CHARS_IN_SEARCH

        '''<remarks/>
        INSUFFICIENT_FLD_PERMISSION

        '''<remarks/>
        INSUFFICIENT_PERMISSION

        '''<remarks/>
        INTL_FEDEX_ONE_PACKAGE_ALLWD

        '''<remarks/>
        INVALID_ABN

        '''<remarks/>
        INVALID_ACCT

        '''<remarks/>
        INVALID_ACCT_NUM_CSTM_FIELD

        '''<remarks/>
        INVALID_ACCT_PRD

        '''<remarks/>
        INVALID_ACCT_TYP

        '''<remarks/>
        INVALID_ACTION

        '''<remarks/>
        INVALID_ADDRESS

        '''<remarks/>
        INVALID_ADJUSTMENT_ACCT

        '''<remarks/>
        INVALID_AMORTIZATION_ACCT

        '''<remarks/>
        INVALID_AMT

        '''<remarks/>
        INVALID_APPROVAL_STATUS_CHANGE

        '''<remarks/>
        INVALID_ASSIGN_STATUS_COMBINATION

        '''<remarks/>
        INVALID_AUTH_CODE

        '''<remarks/>
        INVALID_BALANCE_RANGE

        '''<remarks/>
        INVALID_BILLING_SCHDUL

        '''<remarks/>
        INVALID_BIN_NUM

        '''<remarks/>
        INVALID_CARD

        '''<remarks/>
        INVALID_CARD_ID

        '''<remarks/>
        INVALID_CARD_NUM

        '''<remarks/>
        INVALID_CARD_TYP

        '''<remarks/>
        INVALID_CASE_FORM

        '''<remarks/>
        INVALID_CC_EMAIL_ADDRESS

        '''<remarks/>
        INVALID_CC_NUM

        '''<remarks/>
        INVALID_CHARS_IN_EMAIL

        '''<remarks/>
        INVALID_CHARS_IN_NAME

        '''<remarks/>
        INVALID_CHARS_IN_PARAM_FIELD

        '''<remarks/>
        INVALID_CHARS_IN_URL

        '''<remarks/>
        INVALID_CHECKOUT_EMAIL

        '''<remarks/>
        INVALID_CITY

        '''<remarks/>
        INVALID_COLUMN_NAME

        '''<remarks/>
        INVALID_COLUMN_VALUE

        '''<remarks/>
        INVALID_CONTACT_ID

        '''<remarks/>
        INVALID_COUNTRY

        '''<remarks/>
        INVALID_CREDIT_LIMIT

        '''<remarks/>
        INVALID_CSTM_FIELD_DATA_TYP

        '''<remarks/>
        INVALID_CSTM_FIELD_RCRD_TYP

        '''<remarks/>
        INVALID_CSTM_FIELD_REF

        '''<remarks/>
        INVALID_CSTM_FORM

        '''<remarks/>
        INVALID_CSTM_RCRD_KEY

        '''<remarks/>
        INVALID_CSTM_RCRD_QUERY

        '''<remarks/>
        INVALID_CSTM_RCRD_TYPE_KEY

        '''<remarks/>
        INVALID_CSTM_RCRD_TYP_KEY

        '''<remarks/>
        INVALID_CURRENCY_CODE

        '''<remarks/>
        INVALID_CURRENCY_TYP

        '''<remarks/>
        INVALID_CUSTOMER_RCRD

        '''<remarks/>
        INVALID_DATA

        '''<remarks/>
        INVALID_DATE

        '''<remarks/>
        INVALID_DATE_FORMAT

        '''<remarks/>
        INVALID_DATE_RANGE

        '''<remarks/>
        INVALID_DATE_TIME

        '''<remarks/>
        INVALID_DEPT

        '''<remarks/>
        INVALID_DESTINATION_FLDR

        '''<remarks/>
        INVALID_EMAIL

        '''<remarks/>
        INVALID_EMPLOYEE

        '''<remarks/>
        INVALID_END_DATE

        '''<remarks/>
        INVALID_ENTITY

        '''<remarks/>
        INVALID_ENTITY_INTERNALID

        '''<remarks/>
        INVALID_ENTITY_STATUS

        '''<remarks/>
        INVALID_EVENT_TIME

        '''<remarks/>
        INVALID_EXPENSE_ACCT_SUB

        '''<remarks/>
        INVALID_EXPRESSION

        '''<remarks/>
        INVALID_EXP_DATE

        '''<remarks/>
        INVALID_FAX_NUM

        '''<remarks/>
        INVALID_FIELD_FOR_RECORD_TYPE

        '''<remarks/>
        INVALID_FIELD_NAME_FOR_NULL

        '''<remarks/>
        INVALID_FILE

        '''<remarks/>
        INVALID_FILE_ENCODING

        '''<remarks/>
        INVALID_FILE_TYP

        '''<remarks/>
        INVALID_FLD

        '''<remarks/>
        INVALID_FLD_RANGE

        '''<remarks/>
        INVALID_FLD_TYPE

        '''<remarks/>
        INVALID_FLD_VALUE

        '''<remarks/>
        INVALID_FORMAT

        '''<remarks/>
        INVALID_FORMULA

        '''<remarks/>
        INVALID_GIFT_CERT

        '''<remarks/>
        INVALID_GIFT_CERT_AMT

        '''<remarks/>
        INVALID_GIFT_CERT_CODE

        '''<remarks/>
        INVALID_GROUP_TYP

        '''<remarks/>
        INVALID_ID

        '''<remarks/>
        INVALID_INITIALIZE_ARG

        '''<remarks/>
        INVALID_INITIALIZE_AUXREF

        '''<remarks/>
        INVALID_INITIALIZE_REF

        '''<remarks/>
        INVALID_INSURED_VALUE

        '''<remarks/>
        INVALID_INVENTORY_NUM

        '''<remarks/>
        INVALID_INV_DATE

        '''<remarks/>
        INVALID_IP_ADDRESS

        '''<remarks/>
        INVALID_ITEM

        '''<remarks/>
        INVALID_ITEM_OPTION

        '''<remarks/>
        INVALID_ITEM_OPTIONS

        '''<remarks/>
        INVALID_ITEM_SUBTYP

        '''<remarks/>
        INVALID_ITEM_TYP

        '''<remarks/>
        INVALID_ITEM_WEIGHT

        '''<remarks/>
        INVALID_JOB

        '''<remarks/>
        INVALID_KEY_OR_REF

        '''<remarks/>
        INVALID_LINE_ID

        '''<remarks/>
        INVALID_LINK_SUM

        '''<remarks/>
        INVALID_LIST_ID

        '''<remarks/>
        INVALID_LIST_KEY

        '''<remarks/>
        INVALID_LOC

        '''<remarks/>
        INVALID_LOC_SUB_RESTRICTION

        '''<remarks/>
        INVALID_LOGIN

        '''<remarks/>
        INVALID_LOGIN_ATTEMPT

        '''<remarks/>
        INVALID_LOGIN_CREDENTIALS

        '''<remarks/>
        INVALID_LOGIN_IP

        '''<remarks/>
        INVALID_LOT_NUM_FORMAT

        '''<remarks/>
        INVALID_MEMBER_HIERARCHY

        '''<remarks/>
        INVALID_NAME

        '''<remarks/>
        INVALID_NUM

        '''<remarks/>
        INVALID_NUMBER

        '''<remarks/>
        INVALID_NUM_ITEMS

        '''<remarks/>
        INVALID_OPERATION

        '''<remarks/>
        INVALID_ORD_STATUS

        '''<remarks/>
        INVALID_PACKAGE_NUM

        '''<remarks/>
        INVALID_PAGE_INDEX

        '''<remarks/>
        INVALID_PAGE_PARAM

        '''<remarks/>
        INVALID_PARAM

        '''<remarks/>
        INVALID_PARENT

        '''<remarks/>
        INVALID_PARTNER_CODE

        '''<remarks/>
        INVALID_PASSWORD

        '''<remarks/>
        INVALID_PERIOD

        '''<remarks/>
        INVALID_PHONE

        '''<remarks/>
        INVALID_PHONE_NUM

        '''<remarks/>
        INVALID_PICKUP_DATE

        '''<remarks/>
        INVALID_PO

        '''<remarks/>
        INVALID_PRESENTATION_TYP

        '''<remarks/>
        INVALID_PRICING_MTRX

        '''<remarks/>
        INVALID_PROFILE_ID

        '''<remarks/>
        INVALID_PROJ_BILLING_TYP

        '''<remarks/>
        INVALID_PSWD

        '''<remarks/>
        INVALID_PURCHASE_TAX_CODE

        '''<remarks/>
        INVALID_QTY

        '''<remarks/>
        INVALID_QUESTION

        '''<remarks/>
        INVALID_RCRD

        '''<remarks/>
        INVALID_RCRD_CONVERSION

        '''<remarks/>
        INVALID_RCRD_ID

        '''<remarks/>
        INVALID_RCRD_INITIALIZE

        '''<remarks/>
        INVALID_RCRD_REF

        '''<remarks/>
        INVALID_RCRD_TRANSFRM

        '''<remarks/>
        INVALID_RCRD_TYPE

        '''<remarks/>
        INVALID_RECIPIENT

        '''<remarks/>
        INVALID_RECR_REF

        '''<remarks/>
        INVALID_RECUR_DATE_RANGE

        '''<remarks/>
        INVALID_RECUR_DESC_REQD

        '''<remarks/>
        INVALID_RECUR_DOW

        '''<remarks/>
        INVALID_RECUR_PATTERN

        '''<remarks/>
        INVALID_RECUR_PERIOD

        '''<remarks/>
        INVALID_RECUR_TIME_ZONE_REQD

        '''<remarks/>
        INVALID_REFFERER_EMAIL

        '''<remarks/>
        INVALID_REFUND_AMT

        '''<remarks/>
        INVALID_REF_CANT_INITIALIZE

        '''<remarks/>
        INVALID_REF_KEY

        '''<remarks/>
        INVALID_REQUEST

        '''<remarks/>
        INVALID_RESOURCE_TIME

        '''<remarks/>
        INVALID_RETURN_DATA_OBJECT

        '''<remarks/>
        INVALID_ROLE

        '''<remarks/>
        INVALID_ROLE_FOR_EVENT

        '''<remarks/>
        INVALID_RQST_CONTACTS_EXCEEDED

        '''<remarks/>
        INVALID_RQST_SBCRPTN

        '''<remarks/>
        INVALID_SAVED_SRCH

        '''<remarks/>
        INVALID_SCRIPT_ID

        '''<remarks/>
        INVALID_SEARCH

        '''<remarks/>
        INVALID_SEARCH_CRITERIA

        '''<remarks/>
        INVALID_SEARCH_FIELD_KEY

        '''<remarks/>
        INVALID_SEARCH_FIELD_NAME

        '''<remarks/>
        INVALID_SEARCH_FIELD_OBJ

        '''<remarks/>
        INVALID_SEARCH_JOIN_ID

        '''<remarks/>
        INVALID_SEARCH_MORE

        '''<remarks/>
        INVALID_SEARCH_OPERATOR

        '''<remarks/>
        INVALID_SEARCH_PAGE_INDEX

        '''<remarks/>
        INVALID_SEARCH_PAGE_SIZE

        '''<remarks/>
        INVALID_SEARCH_PREF

        '''<remarks/>
        INVALID_SEARCH_SELECT_OBJ

        '''<remarks/>
        INVALID_SEARCH_VALUE

        '''<remarks/>
        INVALID_SERIAL_NUM

        '''<remarks/>
        INVALID_SERIAL_OR_LOT_NUMBER

        '''<remarks/>
        INVALID_SESSION

        '''<remarks/>
        INVALID_SHIP_DATE

        '''<remarks/>
        INVALID_SHIP_FROM_STATE

        '''<remarks/>
        INVALID_SHIP_GRP

        '''<remarks/>
        INVALID_SHIP_SRVC

        '''<remarks/>
        INVALID_SHIP_TO_SATE

        '''<remarks/>
        INVALID_SOAP_HEADER

        '''<remarks/>
        INVALID_SRCH

        '''<remarks/>
        INVALID_SRCH_CRITERIA

        '''<remarks/>
        INVALID_SRCH_CSTM_FLD

        '''<remarks/>
        INVALID_SRCH_FUNCTN

        '''<remarks/>
        INVALID_SRCH_OPERATOR

        '''<remarks/>
        INVALID_SRCH_SORT

        '''<remarks/>
        INVALID_SRCH_SUMMARY_TYP

        '''<remarks/>
        INVALID_SRCH_TYP

        '''<remarks/>
        INVALID_SRVC_ITEM_SUB

        '''<remarks/>
        INVALID_SSO

        '''<remarks/>
        INVALID_STATE

        '''<remarks/>
        INVALID_STATUS

        '''<remarks/>
        INVALID_SUBLIST_DESC

        '''<remarks/>
        INVALID_SUBLIST_FIELD

        '''<remarks/>
        INVALID_SUBSCRIPTION_STATUS

        '''<remarks/>
        INVALID_SUBSIDIARY

        '''<remarks/>
        INVALID_SUB

        '''<remarks/>
        INVALID_SUMMARY_SRCH

        '''<remarks/>
        INVALID_TAX_AMT

        '''<remarks/>
        INVALID_TAX_CODE

        '''<remarks/>
        INVALID_TAX_PMT

        '''<remarks/>
        INVALID_TERMS

        '''<remarks/>
        INVALID_TIME_FORMAT

        '''<remarks/>
        INVALID_TO_DATE

        '''<remarks/>
        INVALID_TRANS

        '''<remarks/>
        INVALID_TRANSACTION_DATE

        '''<remarks/>
        INVALID_TRANS_AMT

        '''<remarks/>
        INVALID_TRANS_COMPNT

        '''<remarks/>
        INVALID_TRANS_ID

        '''<remarks/>
        INVALID_TRANS_SUBSIDIARY

        '''<remarks/>
        INVALID_TRANS_TYP

        '''<remarks/>
        INVALID_TRAN_ITEM_LINE

        '''<remarks/>
        INVALID_TYP

        '''<remarks/>
        INVALID_UNIT_TYP

        '''<remarks/>
        INVALID_UNSUPRTD_RCRD_TYP

        '''<remarks/>
        INVALID_UPS_ACCT

        '''<remarks/>
        INVALID_URL

        '''<remarks/>
        INVALID_URL_PARAM

        '''<remarks/>
        INVALID_USER

        '''<remarks/>
        INVALID_USERNAME

        '''<remarks/>
        INVALID_VALUE

        '''<remarks/>
        INVALID_VAT_AMOUNT

        '''<remarks/>
        INVALID_VAT_REGSTRTN_NUM

        '''<remarks/>
        INVALID_VSOE_ALLOCTN

        '''<remarks/>
        INVALID_WO

        '''<remarks/>
        INVALID_WORLDPAY_ID

        '''<remarks/>
        INVALID_WS_VERSION

        '''<remarks/>
        INVALID_ZIP_CODE

        '''<remarks/>
        INVALID_ZIP_FILE

        '''<remarks/>
        INVENTORY_NUM_DISALLWD

        '''<remarks/>
        ITEM_ACCT_REQD

        '''<remarks/>
        ITEM_IS_UNAVAILABLE

        '''<remarks/>
        ITEM_NAME_REQD

        '''<remarks/>
        ITEM_NOT_IN_INVT

        '''<remarks/>
        ITEM_PARAM_REQD

        '''<remarks/>
        ITEM_TYP_REQS_UNIT

        '''<remarks/>
        JOB_NOT_DONE

        '''<remarks/>
        KEY_REQD

        '''<remarks/>
        KPI_SETUP_REQD

        '''<remarks/>
        LINKED_ACCT_DONT_MATCH

        '''<remarks/>
        LINKED_ENTITIES_DONT_MATCH

        '''<remarks/>
        LINKED_ITEMS_DONT_MATCH

        '''<remarks/>
        LIST_ID_REQD

        '''<remarks/>
        LIST_KEY_REQD

        '''<remarks/>
        LOCATIONS_IN_USE

        '''<remarks/>
        LOCATION_REQD

        '''<remarks/>
        LOGIN_DISABLED

        '''<remarks/>
        LOGIN_DISABLED_PARTNER_CTR

        '''<remarks/>
        LOGIN_EMAIL_REQD

        '''<remarks/>
        LOGIN_NAME_AND_PASSWORD_REQD

        '''<remarks/>
        LOGIN_REQD

        '''<remarks/>
        LOST_UPSELL_CRITERIA

        '''<remarks/>
        MATRIX_INFO_TEMP_LOST

        '''<remarks/>
        MATRIX_SUBITEM_NAME_TOO_LONG

        '''<remarks/>
        MAX_200_LINES_ALLWD_ON_TRANS

        '''<remarks/>
        MAX_RCRDS_EXCEEDED

        '''<remarks/>
        MEMO_EXCEEDS_MAX_LEN

        '''<remarks/>
        MISMATCHED_CURRENCY

        '''<remarks/>
        MISMATCHED_QTY_PRICING

        '''<remarks/>
        MISMATCHED_SEARCH_PARENTHESIS

        '''<remarks/>
        MISMATCH_EVENT_ISSUE_STATUS

        '''<remarks/>
        MISSING_ACCT_PRD

        '''<remarks/>
        MISSING_CRNCY_EXCH_RATE

        '''<remarks/>
        MISSING_ENUM_VALUE

        '''<remarks/>
        MISSING_REQD_FLD

        '''<remarks/>
        MISSNG_ACCT_PRD

        '''<remarks/>
        MISSNG_REV_REC_RCRD

        '''<remarks/>
        MISSNG_REV_REC_TMPLT

        '''<remarks/>
        MULTISELECT_TYPE_REQD

        '''<remarks/>
        MULTI_LOC_INVT_ERROR

        '''<remarks/>
        MULTI_PRIMARY_PARTNER

        '''<remarks/>
        MUST_DEFINE_BASE_UNIT

        '''<remarks/>
        MUST_RESUBMIT_RCRD

        '''<remarks/>
        NAME_ALREADY_IN_USE

        '''<remarks/>
        NAME_REQD

        '''<remarks/>
        NAME_TYPE_FLDR_FIELDS_REQD

        '''<remarks/>
        NARROW_KEYWORD_SEARCH

        '''<remarks/>
        NEGATIVE_PAYMENT_DISALLWD

        '''<remarks/>
        NEGATIVE_TAX_RATE_DISALLWD

        '''<remarks/>
        NEG_ITEM_RECEIPT_AMT

        '''<remarks/>
        NONMATCHING_EMAILS

        '''<remarks/>
        NONZERO_AMT_REQD

        '''<remarks/>
        NONZERO_WEIGHT_REQD

        '''<remarks/>
        NON_ADMIN_CANNOT_INITIATE_LINK

        '''<remarks/>
        NOT_AN_INVITEE

        '''<remarks/>
        NOT_IN_INVT

        '''<remarks/>
        NO_DATA_FOUND

        '''<remarks/>
        NO_EXPENSES_SELECTED

        '''<remarks/>
        NO_ITEMS_TO_PRINT

        '''<remarks/>
        NO_MASS_UPDATES_RUNNING

        '''<remarks/>
        NO_MTRX_ITEMS_TO_UPDATE

        '''<remarks/>
        NO_ORD_SHPMNT

        '''<remarks/>
        NO_RCRDS_MATCH

        '''<remarks/>
        NO_RCRD_FOR_USER

        '''<remarks/>
        NO_SCHDUL_APPLIED

        '''<remarks/>
        NO_UPSERT

        '''<remarks/>
        NULL_CHECK_NUMBER

        '''<remarks/>
        NUMERIC_CHECK_NUM_REQD

        '''<remarks/>
        OI_FEATURE_REQD

        '''<remarks/>
        OI_PERMISSION_REQD

        '''<remarks/>
        ONE_ADMIN_REQD_PER_ACCT

        '''<remarks/>
        ONE_EMPL_REQD

        '''<remarks/>
        ONE_PAY_ITEM_PER_EMPL

        '''<remarks/>
        ONE_RCRD_REQD_FOR_MASS_UPDATE

        '''<remarks/>
        ONLINE_ORD_FEATURE_DISABLED

        '''<remarks/>
        ONLY_ONE_CONTRIB_ITEM_REQD

        '''<remarks/>
        ONLY_ONE_DEDUCT_ITEM_REQD

        '''<remarks/>
        ONLY_ONE_EARNING_ITEM_REQD

        '''<remarks/>
        ONLY_ONE_LOT_NUM_ALLWD

        '''<remarks/>
        ONLY_ONE_UNIT_AS_BASE_UNIT

        '''<remarks/>
        ORDER_DISCOUNT_NOT_SET

        '''<remarks/>
        OVERAGE_DISALLWD

        '''<remarks/>
        OVER_FULFILL_RECEIV_DISALLWD

        '''<remarks/>
        PAGE_INDEX_OUT_OF_RANGE

        '''<remarks/>
        PARENT_CANT_ITSELF_BE_MEMBER

        '''<remarks/>
        PARENT_REQD

        '''<remarks/>
        PASSWORD_REQD

        '''<remarks/>
        PAYCHECK_IN_USE

        '''<remarks/>
        PAYROLL_IN_PROCESS

        '''<remarks/>
        PERMISSION_VIOLATION

        '''<remarks/>
        PHONE_NUM_REQD

        '''<remarks/>
        POSTING_PERIOD_CLOSED

        '''<remarks/>
        PRIVATE_STATUS_CHNG_DISALLWD

        '''<remarks/>
        PROCESS_REQUEST_CANNOT_BE_COMPLETED

        '''<remarks/>
        QTY_EXCEEDED_QTY_BUCKETS

        '''<remarks/>
        QTY_REQD

        '''<remarks/>
        RATE_REQUEST_SHPMNT_REQD

        '''<remarks/>
        RCRD_DELETED_SINCE_RETRIEVED

        '''<remarks/>
        RCRD_DSNT_EXIST

        '''<remarks/>
        RCRD_HAS_BEEN_CHANGED

        '''<remarks/>
        RCRD_LOCKED_BY_WF

        '''<remarks/>
        RCRD_NOT_FOUND

        '''<remarks/>
        RCRD_PREVSLY_DELETED

        '''<remarks/>
        RCRD_REF_RCRD_TYP_MISMATCH

        '''<remarks/>
        RCRD_SUB_MISMATCH_WITH_CLASS

        '''<remarks/>
        RCRD_TYPE_REQD

        '''<remarks/>
        RCRD_UNEDITABLE

        '''<remarks/>
        REQD_FORM_TAG_MISSING

        '''<remarks/>
        REQD_LOC_FIELDS_MISSING

        '''<remarks/>
        REQD_SUB_FIELDS_MISSING

        '''<remarks/>
        REQUEST_PARAM_REQD

        '''<remarks/>
        REVERSAL_DATE_WARNING

        '''<remarks/>
        ROLE_REQUIRED

        '''<remarks/>
        SAVED_SRCH_EMAIL_ERROR

        '''<remarks/>
        SCHEDULED_SCRIPT_ERROR

        '''<remarks/>
        SEARCH_DATE_FILTER_REQD

        '''<remarks/>
        SEARCH_ERROR

        '''<remarks/>
        SEARCH_INTEGER_COLUMN_ERROR

        '''<remarks/>
        SEARCH_TIMED_OUT

        '''<remarks/>
        SERIAL_NUM_MATCH_MULTI_ITEMS

        '''<remarks/>
        SERVER_ERROR

        '''<remarks/>
        SESSION_TERMINATED_CONCURRENT_LOGIN

        '''<remarks/>
        SESSION_TIMED_OUT

        '''<remarks/>
        SHIP_ADDR_REQD

        '''<remarks/>
        SHIP_MANIFEST_ERROR

        '''<remarks/>
        SHIP_TALBE_UNBALNCD

        '''<remarks/>
        SHIP_USER_ERROR

        '''<remarks/>
        SITE_DOMAIN_NAME_REQD

        '''<remarks/>
        SITE_TAG_ALREADY_EXISTS

        '''<remarks/>
        SSS_CONNECTION_CLOSED

        '''<remarks/>
        SSS_CONNECTION_TIME_OUT

        '''<remarks/>
        SSS_DEBUG_DAEMON_NOT_ACTIVATED

        '''<remarks/>
        SSS_DUPLICATE_SEARCH_COLUMNS

        '''<remarks/>
        SSS_INSTRUCTION_COUNT_EXCEEDED

        '''<remarks/>
        SSS_INVALID_ATTACH_RECORD_TYPE

        '''<remarks/>
        SSS_INVALID_BCC_EMAIL

        '''<remarks/>
        SSS_INVALID_CC_EMAIL

        '''<remarks/>
        SSS_INVALID_CMPGN_EVENT_ID

        '''<remarks/>
        SSS_INVALID_EMAIL_TEMPLATE

        '''<remarks/>
        SSS_INVALID_FORM_ELEMENT_NAME

        '''<remarks/>
        SSS_INVALID_GSO_FLTR_OPRTR

        '''<remarks/>
        SSS_INVALID_HEADER

        '''<remarks/>
        SSS_INVALID_HOST_CERT

        '''<remarks/>
        SSS_INVALID_LIST_COLUMN_NAME

        '''<remarks/>
        SSS_INVALID_LOCK_WAIT_TIME

        '''<remarks/>
        SSS_INVALID_LOG_TYPE

        '''<remarks/>
        SSS_INVALID_PORTLET_INTERVAL

        '''<remarks/>
        SSS_INVALID_SCRIPTLET_ID

        '''<remarks/>
        SSS_INVALID_SRCH_COL

        '''<remarks/>
        SSS_INVALID_SRCH_COLUMN_JOIN

        '''<remarks/>
        SSS_INVALID_SRCH_COLUMN_SUM

        '''<remarks/>
        SSS_INVALID_SRCH_FILTER

        '''<remarks/>
        SSS_INVALID_SRCH_FILTER_JOIN

        '''<remarks/>
        SSS_INVALID_SRCH_OPERATOR

        '''<remarks/>
        SSS_INVALID_SUBLIST_OPERATION

        '''<remarks/>
        SSS_INVALID_SUBMIT_OPTION

        '''<remarks/>
        SSS_INVALID_TYPE_ARG

        '''<remarks/>
        SSS_INVALID_UI_OBJECT_TYPE

        '''<remarks/>
        SSS_INVALID_URL

        '''<remarks/>
        SSS_INVALID_URL_CATEGORY

        '''<remarks/>
        SSS_INVALID_WF_RCRD_TYPE

        '''<remarks/>
        SSS_MEMORY_USAGE_EXCEEDED

        '''<remarks/>
        SSS_METHOD_NOT_IMPLEMENTED

        '''<remarks/>
        SSS_MISSING_REQD_ARGUMENT

        '''<remarks/>
        SSS_QUEUE_LIMIT_EXCEEDED

        '''<remarks/>
        SSS_RECORD_TYPE_MISMATCH

        '''<remarks/>
        SSS_REQUEST_LIMIT_EXCEEDED

        '''<remarks/>
        SSS_REQUEST_TIME_EXCEEDED

        '''<remarks/>
        SSS_SCRIPT_DESERIALIZATION_FAILED

        '''<remarks/>
        SSS_SCRIPT_SECURITY_VIOLATION

        '''<remarks/>
        SSS_SEARCH_ERROR_OCCURRED

        '''<remarks/>
        SSS_SEARCH_TIMEOUT

        '''<remarks/>
        SSS_STACK_FRAME_DEPTH_EXCEEDED

        '''<remarks/>
        SSS_TIME_LIMIT_EXCEEDED

        '''<remarks/>
        SSS_TRANSACTION_REQUIRED

        '''<remarks/>
        SSS_TRANS_IN_PROGRESS

        '''<remarks/>
        SSS_UNKNOWN_HOST

        '''<remarks/>
        SSS_UNSUPPORTED_ENCODING

        '''<remarks/>
        SSS_UNSUPPORTED_METHOD

        '''<remarks/>
        SSS_USAGE_LIMIT_EXCEEDED

        '''<remarks/>
        STATE_REQD

        '''<remarks/>
        STATUS_ASSIGNEE_REQD

        '''<remarks/>
        STORAGE_LIMIT_EXCEEDED

        '''<remarks/>
        SUBLIST_NOT_ALLWD

        '''<remarks/>
        SUBSIDIARY_MISMATCH

        '''<remarks/>
        SUBSIDIARY_REQD

        '''<remarks/>
        SUB_INVALID_FOR_CUSTOMER

        '''<remarks/>
        SUB_MISMATCH

        '''<remarks/>
        SUB_RESTRICT_VIEW_REQD

        '''<remarks/>
        SUCCESS_TRANS

        '''<remarks/>
        TASK_ID_REQD

        '''<remarks/>
        TAX_ACCT_SETUP_REQD

        '''<remarks/>
        TAX_CODE_REQD

        '''<remarks/>
        TAX_PRD_REQD

        '''<remarks/>
        TEMPLATE_NOT_FOUND

        '''<remarks/>
        THIS_DEPT_IN_USE

        '''<remarks/>
        TIME_ENTRY_DISALLWD

        '''<remarks/>
        TOO_MANY_CNCRRNT_REQUESTS

        '''<remarks/>
        TOO_MANY_GROUPS

        '''<remarks/>
        TOO_MANY_ITEMS_IN_REQUEST

        '''<remarks/>
        TOO_MANY_RECORDS

        '''<remarks/>
        TRANSACTION_DELETED

        '''<remarks/>
        TRANS_ALREADY_SETTLED

        '''<remarks/>
        TRANS_APPLIED

        '''<remarks/>
        TRANS_DOES_NOT_EXIST

        '''<remarks/>
        TRANS_FORM_REQD

        '''<remarks/>
        TRANS_LINES_UNBALNCD

        '''<remarks/>
        TRANS_NOT_CLEANED

        '''<remarks/>
        TRANS_NOT_FOUND

        '''<remarks/>
        TRANS_PRCSSNG_ERROR

        '''<remarks/>
        TRANS_UNBALNCD

        '''<remarks/>
        TRAN_LINE_FX_AMT_REQD

        '''<remarks/>
        TRAN_PERIOD_CLOSED

        '''<remarks/>
        TRAN_PRD_CLOSED

        '''<remarks/>
        UNABLE_TO_CREATE_RECORD

        '''<remarks/>
        UNABLE_TO_PRINT_CHECKS

        '''<remarks/>
        UNEXPECTED_ERROR

        '''<remarks/>
        UNITS_TYP_IN_USE

        '''<remarks/>
        UNIT_CONV_RATE_REQD

        '''<remarks/>
        UNKNOWN_CARRIER

        '''<remarks/>
        UNKNOWN_EXCEPTION

        '''<remarks/>
        UNKNOWN_FIELD

        '''<remarks/>
        UNKNOWN_RCRD_TYPE

        '''<remarks/>
        UNRECOGNIZED_FIELD

        '''<remarks/>
        UNRECOGNIZED_SEARCH_TYPE

        '''<remarks/>
        UNSUPPORTED_ACTION

        '''<remarks/>
        UNSUPPORTED_CURRENCY

        '''<remarks/>
        UNSUPPORTED_METHOD

        '''<remarks/>
        UNSUPPORTED_WS_VERSION

        '''<remarks/>
        URL_ID_PARAM_REQD

        '''<remarks/>
        USER_DISABLED

        '''<remarks/>
        USER_ERROR

        '''<remarks/>
        USER_NOT_IN_ROLE

        '''<remarks/>
        USER_UNAUTHORIZED

        '''<remarks/>
        VALUE_REQD

        '''<remarks/>
        VALID_FIRST_NAME_REQD

        '''<remarks/>
        VALID_LAST_NAME_REQD

        '''<remarks/>
        VALID_PRD_REQD

        '''<remarks/>
        VENDOR_REQD

        '''<remarks/>
        VSOE_CANT_ADD_ITEM_GROUP

        '''<remarks/>
        VSOE_REV_REC_TMPLT_REQD

        '''<remarks/>
        WARNING

        '''<remarks/>
        WEIGHT_REQD

        '''<remarks/>
        WORK_DAYS_REQD

        '''<remarks/>
        WS_CONCUR_SESSION_DISALLWD

        '''<remarks/>
        WS_EXCEEDED_CONCUR_USERS_ALLOWED

        '''<remarks/>
        WS_FEATURE_REQD

        '''<remarks/>
        WS_INVALID_SEARCH_OPERATN

        '''<remarks/>
        WS_LOG_IN_REQD

        '''<remarks/>
        WS_PERMISSION_REQD

        '''<remarks/>
        WS_REQUEST_BLOCKED

        '''<remarks/>
        ZIP_FILE_CONTAINS_VIRUS

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum ItemCostEstimateType

        '''<remarks/>
        _averageCost

        '''<remarks/>
        _custom

        '''<remarks/>
        _derivedFromMemberItems

        '''<remarks/>
        _itemDefinedCost

        '''<remarks/>
        _lastPurchasePrice

        '''<remarks/>
        _preferredVendorRate

        '''<remarks/>
        _purchaseOrderRate

        '''<remarks/>
        _purchasePrice

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum LandedCostMethod

        '''<remarks/>
        _quantity

        '''<remarks/>
        _value

        '''<remarks/>
        _weight

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.support_2016_2.lists.webservices.netsuite.com")>  _
    Public Enum SolutionStatus

        '''<remarks/>
        _approved

        '''<remarks/>
        _unapproved

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.support_2016_2.lists.webservices.netsuite.com")>  _
    Public Enum SupportCaseStatusStage

        '''<remarks/>
        _closed

        '''<remarks/>
        _escalated

        '''<remarks/>
        _open

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Enum TimeBillTimeType

        '''<remarks/>
        _actualTime

        '''<remarks/>
        _allocatedTime

        '''<remarks/>
        _plannedTime

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum VsoeDeferral

        '''<remarks/>
        _deferBundleUntilDelivered

        '''<remarks/>
        _deferUntilItemDelivered

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum VsoePermitDiscount

        '''<remarks/>
        _asAllowed

        '''<remarks/>
        _never

    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2016_2.platform.webservices.netsuite.com")>  _
    Public Enum VsoeSopGroup

        '''<remarks/>
        _exclude

        '''<remarks/>
        _normal

        '''<remarks/>
        _software

    End Enum
End Namespace
