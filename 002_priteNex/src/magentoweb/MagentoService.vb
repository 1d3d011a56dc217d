Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace magentoweb
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Binding", [Namespace]:="urn:Magento")>  _
    Partial Public Class MagentoService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This class is tool-generated from the service description, so hand edits here are lost
        ''' when the web reference is updated; add members in another Partial declaration of the
        ''' class instead. The binding name and namespace in the attributes above must stay as the
        ''' service describes them, because the SOAP messages are built against that binding.
        ''' DesignerCategory("code") makes Visual Studio open the file as code rather than as a
        ''' component designer, which it would otherwise try because the base protocol class derives
        ''' from Component. DebuggerStepThrough makes the debugger step over these members. Each
        ''' SendOrPostCallback field below has the delegate shape that SynchronizationContext.Post
        ''' expects. There is one field per service operation, and each field is named after its
        ''' operation. Until a field is assigned it is Nothing.
        ''' </summary>
        Private callOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SendOrPostCallback is a Sub that takes one Object argument and returns nothing. Code
        ''' that invokes this field decides what arrives as the state, and any result has to travel
        ''' inside that object rather than come back as a return value.
        ''' </summary>
        Private multiCallOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Invoking a delegate field that still holds Nothing throws NullReferenceException. Code
        ''' that calls one of these fields directly has to assign it first or test it with IsNot
        ''' Nothing before the call.
        ''' </summary>
        Private endSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Private members of a Partial class are visible to every Partial part of that class in
        ''' the same project. A hand-written part can therefore read or assign these fields, while a
        ''' class that inherits MagentoService cannot reach them at all.
        ''' </summary>
        Private loginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigning one of these fields replaces whatever delegate it held, with nothing combined
        ''' the way AddHandler combines event handlers. If two pieces of code each assign the same
        ''' field, only the later assignment stays in effect.
        ''' </summary>
        Private startSessionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The declaration order of these fields has no effect at run time. They are grouped by the
        ''' leading part of their names, so a new field can sit beside its group without changing
        ''' behaviour.
        ''' </summary>
        Private resourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A delegate that wraps an instance method keeps a reference to that method's object.
        ''' While a field here holds such a delegate, the target object stays reachable for as long
        ''' as this MagentoService instance does.
        ''' </summary>
        Private globalFaultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private resourceFaultsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' If a callback stored here is handed to SynchronizationContext.Post, Post returns at once
        ''' and the callback runs later. Code following the Post call must not assume the callback's
        ''' work has happened yet.
        ''' </summary>
        Private storeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private storeInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private magentoInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' On the base SynchronizationContext class, Post queues the callback to the thread pool,
        ''' while a Windows Forms context queues it to the thread that runs that form's message
        ''' loop. Whether a callback may touch controls therefore depends on which context instance
        ''' received the Post.
        ''' </summary>
        Private directoryCountryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private directoryRegionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerCustomerListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerCustomerCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerCustomerInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerCustomerUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerCustomerDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerGroupListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerAddressListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerAddressCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerAddressInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerAddressUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private customerAddressDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryCurrentStoreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryTreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryMoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryAssignedProductsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryAssignProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryUpdateProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryRemoveProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryAttributeCurrentStoreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryAttributeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogCategoryAttributeOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCurrentStoreOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The state argument arrives typed as Object. A callback that converts it with DirectCast
        ''' or CType throws InvalidCastException when some other kind of object is passed, whereas
        ''' TryCast yields Nothing in that case and lets the callback test for it.
        ''' </summary>
        Private catalogProductListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductMultiUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductSetSpecialPriceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductGetSpecialPriceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeCurrentStoreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' An exception thrown inside a callback queued through Post is raised on the thread that
        ''' runs the callback, not in the code that queued it. A Try block around the queuing call
        ''' does not catch it.
        ''' </summary>
        Private catalogProductCustomOptionRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionValueListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionValueAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionValueInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionValueUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductCustomOptionValueRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeSetCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeSetRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeSetListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeSetAttributeAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeAddOptionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeSetAttributeRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeSetGroupAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeSetGroupRenameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeSetGroupRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Field and event are tied together only by their names, not by the type system. Renaming
        ''' a field leaves the event untouched, and every remaining reference to the old field name
        ''' becomes a compile error in whichever Partial part uses it.
        ''' </summary>
        Private catalogProductTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeTierPriceInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeTierPriceUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeMediaCurrentStoreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeMediaListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeMediaInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeMediaTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeMediaCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeMediaUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeMediaRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each field holds a single delegate reference, which may itself be a multicast delegate
        ''' built with Delegate.Combine. Its cost per instance is one reference whether or not its
        ''' operation is ever used.
        ''' </summary>
        Private catalogProductLinkListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductLinkAssignOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductLinkUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductLinkRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductLinkTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductLinkAttributesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductAttributeInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These are instance fields, not Shared, so each MagentoService object carries its own
        ''' set. A callback assigned on one instance is not seen by any other instance of the class.
        ''' </summary>
        Private salesOrderListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderAddCommentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderHoldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderUnholdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderCancelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderShipmentListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderShipmentInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderShipmentCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderShipmentAddCommentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderShipmentAddTrackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderShipmentRemoveTrackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderShipmentSendInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderShipmentGetCarriersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderInvoiceListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderInvoiceInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderInvoiceCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderInvoiceAddCommentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderInvoiceCaptureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderInvoiceVoidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderInvoiceCancelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderCreditmemoListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderCreditmemoInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderCreditmemoCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderCreditmemoAddCommentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private salesOrderCreditmemoCancelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reading or assigning a reference field is atomic in .NET. A thread reading one of these
        ''' fields sees either the old delegate or the new one, never a mixture of the two.
        ''' </summary>
        Private catalogInventoryStockItemListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogInventoryStockItemUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogInventoryStockItemMultiUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartCreateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartTotalsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartLicenseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartProductAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartProductUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartProductRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartProductListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartProductMoveToCustomerQuoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartCustomerSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartCustomerAddressesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartShippingMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartShippingListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartPaymentMethodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartPaymentListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Creating a delegate once and keeping it in its field avoids allocating a new delegate on
        ''' each use, with an Is Nothing test guarding the first creation. Under concurrent first
        ''' use, two threads can both pass the test and both assign. The later assignment then wins,
        ''' and both delegates wrap the same method.
        ''' </summary>
        Private shoppingCartCouponAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shoppingCartCouponRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductTagListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductTagInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductTagAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductTagUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductTagRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private giftMessageSetForQuoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private giftMessageSetForQuoteItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private giftMessageSetForQuoteProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductDownloadableLinkAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catalogProductDownloadableLinkListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Visual Basic identifiers are case-insensitive. A new field whose name differs from an
        ''' existing one only in capitalization is a duplicate declaration and fails to compile.
        ''' </summary>
        Private catalogProductDownloadableLinkRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every Boolean field, this starts False until something assigns it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Each Public Event below pairs with the callback field of the same operation name, so
        ''' adding or renaming an operation means keeping the field and the event names aligned. The
        ''' events report the asynchronous form of each call. In Visual Basic, raising an event with
        ''' no subscribed handler does nothing, so if nobody handles an event, the outcome of that
        ''' call is not reported through it. Subscribe before starting the call, because a handler
        ''' added after the event has fired never sees that completion. Events are multicast and
        ''' every subscribed handler runs. A form that adds a handler each time it opens, without
        ''' removing it, will therefore handle one completion several times.
        ''' </summary>
        Public Event callCompleted As callCompletedEventHandler
        
        ''' <summary>
        ''' Declaring an event named X makes Visual Basic create a hidden private field named XEvent
        ''' that holds the handler list. No other member of this class may be named
        ''' multiCallCompletedEvent, and code inside the class can test that field for Nothing to
        ''' see whether any handler is attached.
        ''' </summary>
        Public Event multiCallCompleted As multiCallCompletedEventHandler
        
        ''' <summary>
        ''' Only code inside MagentoService, in any of its Partial parts, can use RaiseEvent on
        ''' these events. A derived class or an outside caller can add and remove handlers but
        ''' cannot fire them.
        ''' </summary>
        Public Event endSessionCompleted As endSessionCompletedEventHandler
        
        ''' <summary>
        ''' Outside code attaches with AddHandler on an instance, or through a WithEvents variable
        ''' and a Handles clause. A Handles clause works only on a WithEvents variable, and
        ''' assigning another instance to that variable moves the subscription to the new object and
        ''' drops it from the old one.
        ''' </summary>
        Public Event loginCompleted As loginCompletedEventHandler
        
        Public Event startSessionCompleted As startSessionCompletedEventHandler
        
        ''' <summary>
        ''' Relaxed delegate conversion in Visual Basic lets a handler attached with AddressOf omit
        ''' all parameters of the handler type. A handler that does declare parameters must match
        ''' the delegate in number and in compatible types.
        ''' </summary>
        Public Event resourcesCompleted As resourcesCompletedEventHandler
        
        Public Event globalFaultsCompleted As globalFaultsCompletedEventHandler
        
        Public Event resourceFaultsCompleted As resourceFaultsCompletedEventHandler
        
        ''' <summary>
        ''' Handlers run in the order they were added. If one throws, the exception propagates out
        ''' of RaiseEvent to the code that raised it, and handlers added after it do not run for
        ''' that completion.
        ''' </summary>
        Public Event storeListCompleted As storeListCompletedEventHandler
        
        Public Event storeInfoCompleted As storeInfoCompletedEventHandler
        
        Public Event magentoInfoCompleted As magentoInfoCompletedEventHandler
        
        Public Event directoryCountryListCompleted As directoryCountryListCompletedEventHandler
        
        Public Event directoryRegionListCompleted As directoryRegionListCompletedEventHandler
        
        Public Event catalogCategoryLevelCompleted As catalogCategoryLevelCompletedEventHandler
        
        ''' <summary>
        ''' Adding the same handler twice puts it in the list twice, so it runs twice per raise.
        ''' Each RemoveHandler call removes one occurrence, the most recently added one.
        ''' </summary>
        Public Event catalogCategoryInfoCompleted As catalogCategoryInfoCompletedEventHandler
        
        Public Event catalogCategoryCreateCompleted As catalogCategoryCreateCompletedEventHandler
        
        Public Event catalogCategoryUpdateCompleted As catalogCategoryUpdateCompletedEventHandler
        
        Public Event catalogCategoryMoveCompleted As catalogCategoryMoveCompletedEventHandler
        
        Public Event catalogCategoryDeleteCompleted As catalogCategoryDeleteCompletedEventHandler
        
        Public Event catalogCategoryAssignedProductsCompleted As catalogCategoryAssignedProductsCompletedEventHandler
        
        Public Event catalogCategoryAssignProductCompleted As catalogCategoryAssignProductCompletedEventHandler
        
        Public Event catalogCategoryUpdateProductCompleted As catalogCategoryUpdateProductCompletedEventHandler
        
        Public Event catalogCategoryRemoveProductCompleted As catalogCategoryRemoveProductCompletedEventHandler
        
        Public Event catalogCategoryAttributeCurrentStoreCompleted As catalogCategoryAttributeCurrentStoreCompletedEventHandler
        
        Public Event catalogCategoryAttributeListCompleted As catalogCategoryAttributeListCompletedEventHandler
        
        Public Event catalogCategoryAttributeOptionsCompleted As catalogCategoryAttributeOptionsCompletedEventHandler
        
        Public Event catalogProductCurrentStoreCompleted As catalogProductCurrentStoreCompletedEventHandler
        
        ''' <summary>
        ''' RemoveHandler finds a handler by delegate equality, which for AddressOf means the same
        ''' method on the same object. Writing the same lambda again does not detach an earlier one,
        ''' because each lambda expression yields a separate delegate. Keep the delegate in a
        ''' variable if it must be removed later.
        ''' </summary>
        Public Event catalogProductListCompleted As catalogProductListCompletedEventHandler
        
        Public Event catalogProductInfoCompleted As catalogProductInfoCompletedEventHandler
        
        Public Event catalogProductCreateCompleted As catalogProductCreateCompletedEventHandler
        
        Public Event catalogProductUpdateCompleted As catalogProductUpdateCompletedEventHandler
        
        Public Event catalogProductMultiUpdateCompleted As catalogProductMultiUpdateCompletedEventHandler
        
        Public Event catalogProductSetSpecialPriceCompleted As catalogProductSetSpecialPriceCompletedEventHandler
        
        Public Event catalogProductGetSpecialPriceCompleted As catalogProductGetSpecialPriceCompletedEventHandler
        
        Public Event catalogProductDeleteCompleted As catalogProductDeleteCompletedEventHandler
        
        Public Event catalogProductAttributeCurrentStoreCompleted As catalogProductAttributeCurrentStoreCompletedEventHandler
        
        Public Event catalogProductAttributeListCompleted As catalogProductAttributeListCompletedEventHandler
        
        Public Event catalogProductAttributeOptionsCompleted As catalogProductAttributeOptionsCompletedEventHandler
        
        ''' <summary>
        ''' The event holds a reference to each handler's object, so a subscriber stays in memory
        ''' while this MagentoService instance lives and still lists it. A window subscribed to a
        ''' longer-lived instance stays alive until its handlers are removed.
        ''' </summary>
        Public Event catalogProductCustomOptionAddCompleted As catalogProductCustomOptionAddCompletedEventHandler
        
        Public Event catalogProductCustomOptionUpdateCompleted As catalogProductCustomOptionUpdateCompletedEventHandler
        
        Public Event catalogProductCustomOptionTypesCompleted As catalogProductCustomOptionTypesCompletedEventHandler
        
        Public Event catalogProductCustomOptionListCompleted As catalogProductCustomOptionListCompletedEventHandler
        
        Public Event catalogProductCustomOptionInfoCompleted As catalogProductCustomOptionInfoCompletedEventHandler
        
        Public Event catalogProductCustomOptionRemoveCompleted As catalogProductCustomOptionRemoveCompletedEventHandler
        
        Public Event catalogProductCustomOptionValueListCompleted As catalogProductCustomOptionValueListCompletedEventHandler
        
        Public Event catalogProductCustomOptionValueAddCompleted As catalogProductCustomOptionValueAddCompletedEventHandler
        
        Public Event catalogProductCustomOptionValueInfoCompleted As catalogProductCustomOptionValueInfoCompletedEventHandler
        
        Public Event catalogProductCustomOptionValueUpdateCompleted As catalogProductCustomOptionValueUpdateCompletedEventHandler
        
        Public Event catalogProductCustomOptionValueRemoveCompleted As catalogProductCustomOptionValueRemoveCompletedEventHandler
        
        ''' <summary>
        ''' Handlers run on whichever thread executes RaiseEvent. A handler may update Windows Forms
        ''' controls directly only when the raise happens on the thread that owns them; otherwise it
        ''' has to marshal through Control.Invoke or BeginInvoke.
        ''' </summary>
        Public Event catalogProductAttributeSetCreateCompleted As catalogProductAttributeSetCreateCompletedEventHandler
        
        Public Event catalogProductAttributeSetRemoveCompleted As catalogProductAttributeSetRemoveCompletedEventHandler
        
        Public Event catalogProductAttributeSetListCompleted As catalogProductAttributeSetListCompletedEventHandler
        
        Public Event catalogProductAttributeSetAttributeAddCompleted As catalogProductAttributeSetAttributeAddCompletedEventHandler
        
        Public Event catalogProductAttributeAddOptionCompleted As catalogProductAttributeAddOptionCompletedEventHandler
        
        Public Event catalogProductAttributeSetAttributeRemoveCompleted As catalogProductAttributeSetAttributeRemoveCompletedEventHandler
        
        Public Event catalogProductAttributeSetGroupAddCompleted As catalogProductAttributeSetGroupAddCompletedEventHandler
        
        Public Event catalogProductAttributeSetGroupRenameCompleted As catalogProductAttributeSetGroupRenameCompletedEventHandler
        
        Public Event catalogProductAttributeSetGroupRemoveCompleted As catalogProductAttributeSetGroupRemoveCompletedEventHandler
        
        Public Event catalogProductTypeListCompleted As catalogProductTypeListCompletedEventHandler
        
        Public Event catalogProductAttributeTierPriceInfoCompleted As catalogProductAttributeTierPriceInfoCompletedEventHandler
        
        Public Event catalogProductAttributeTierPriceUpdateCompleted As catalogProductAttributeTierPriceUpdateCompletedEventHandler
        
        ''' <summary>
        ''' Subscriptions belong to one instance. Handlers added to one MagentoService object are
        ''' not called for work done through another, so code that creates a fresh instance has to
        ''' attach its handlers to that new object.
        ''' </summary>
        Public Event catalogProductAttributeMediaCurrentStoreCompleted As catalogProductAttributeMediaCurrentStoreCompletedEventHandler
        
        Public Event catalogProductAttributeMediaListCompleted As catalogProductAttributeMediaListCompletedEventHandler
        
        Public Event catalogProductAttributeMediaInfoCompleted As catalogProductAttributeMediaInfoCompletedEventHandler
        
        Public Event catalogProductAttributeMediaTypesCompleted As catalogProductAttributeMediaTypesCompletedEventHandler
        
        Public Event catalogProductAttributeMediaCreateCompleted As catalogProductAttributeMediaCreateCompletedEventHandler
        
        Public Event catalogProductAttributeMediaUpdateCompleted As catalogProductAttributeMediaUpdateCompletedEventHandler
        
        Public Event catalogProductAttributeMediaRemoveCompleted As catalogProductAttributeMediaRemoveCompletedEventHandler
        
        Public Event catalogProductLinkListCompleted As catalogProductLinkListCompletedEventHandler
        
        Public Event catalogProductLinkAssignCompleted As catalogProductLinkAssignCompletedEventHandler
        
        Public Event catalogProductLinkUpdateCompleted As catalogProductLinkUpdateCompletedEventHandler
        
        Public Event catalogProductLinkRemoveCompleted As catalogProductLinkRemoveCompletedEventHandler
        
        Public Event catalogProductLinkTypesCompleted As catalogProductLinkTypesCompletedEventHandler
        
        Public Event catalogProductLinkAttributesCompleted As catalogProductLinkAttributesCompletedEventHandler
        
        Public Event catalogProductAttributeCreateCompleted As catalogProductAttributeCreateCompletedEventHandler
        
        Public Event catalogProductAttributeUpdateCompleted As catalogProductAttributeUpdateCompletedEventHandler
        
        Public Event catalogProductAttributeRemoveCompleted As catalogProductAttributeRemoveCompletedEventHandler
        
        Public Event catalogProductAttributeInfoCompleted As catalogProductAttributeInfoCompletedEventHandler
        
        ''' <summary>
        ''' Each event's type is a delegate named after the operation with CompletedEventHandler
        ''' appended, and that delegate fixes the handler signature. Changing an event's type
        ''' changes what every subscriber must accept, so AddressOf targets that no longer match
        ''' fail to compile.
        ''' </summary>
        Public Event salesOrderListCompleted As salesOrderListCompletedEventHandler
        
        Public Event salesOrderInfoCompleted As salesOrderInfoCompletedEventHandler
        
        Public Event salesOrderAddCommentCompleted As salesOrderAddCommentCompletedEventHandler
        
        Public Event salesOrderHoldCompleted As salesOrderHoldCompletedEventHandler
        
        Public Event salesOrderUnholdCompleted As salesOrderUnholdCompletedEventHandler
        
        Public Event salesOrderCancelCompleted As salesOrderCancelCompletedEventHandler
        
        Public Event salesOrderShipmentListCompleted As salesOrderShipmentListCompletedEventHandler
        
        Public Event salesOrderShipmentInfoCompleted As salesOrderShipmentInfoCompletedEventHandler
        
        Public Event salesOrderShipmentCreateCompleted As salesOrderShipmentCreateCompletedEventHandler
        
        Public Event salesOrderShipmentAddCommentCompleted As salesOrderShipmentAddCommentCompletedEventHandler
        
        Public Event salesOrderShipmentAddTrackCompleted As salesOrderShipmentAddTrackCompletedEventHandler
        
        Public Event salesOrderShipmentRemoveTrackCompleted As salesOrderShipmentRemoveTrackCompletedEventHandler
        
        Public Event salesOrderShipmentSendInfoCompleted As salesOrderShipmentSendInfoCompletedEventHandler
        
        Public Event salesOrderShipmentGetCarriersCompleted As salesOrderShipmentGetCarriersCompletedEventHandler
        
        ''' <summary>
        ''' Renaming an event turns every Handles clause and AddHandler statement in the project
        ''' that still names it into a compile error. Those errors point to exactly where the
        ''' subscribers are.
        ''' </summary>
        Public Event salesOrderInvoiceListCompleted As salesOrderInvoiceListCompletedEventHandler
        
        Public Event salesOrderInvoiceInfoCompleted As salesOrderInvoiceInfoCompletedEventHandler
        
        Public Event salesOrderInvoiceCreateCompleted As salesOrderInvoiceCreateCompletedEventHandler
        
        Public Event salesOrderInvoiceAddCommentCompleted As salesOrderInvoiceAddCommentCompletedEventHandler
        
        Public Event salesOrderInvoiceCaptureCompleted As salesOrderInvoiceCaptureCompletedEventHandler
        
        Public Event salesOrderInvoiceVoidCompleted As salesOrderInvoiceVoidCompletedEventHandler
        
        Public Event salesOrderInvoiceCancelCompleted As salesOrderInvoiceCancelCompletedEventHandler
        
        Public Event salesOrderCreditmemoListCompleted As salesOrderCreditmemoListCompletedEventHandler
        
        Public Event salesOrderCreditmemoInfoCompleted As salesOrderCreditmemoInfoCompletedEventHandler
        
        Public Event salesOrderCreditmemoCreateCompleted As salesOrderCreditmemoCreateCompletedEventHandler
        
        Public Event salesOrderCreditmemoAddCommentCompleted As salesOrderCreditmemoAddCommentCompletedEventHandler
        
        Public Event salesOrderCreditmemoCancelCompleted As salesOrderCreditmemoCancelCompletedEventHandler
        
        ''' <summary>
        ''' A handler that adds or removes handlers while the event is being raised does not change
        ''' who is called for that raise. Delegates are immutable, and RaiseEvent invokes the list
        ''' it read before starting.
        ''' </summary>
        Public Event catalogInventoryStockItemListCompleted As catalogInventoryStockItemListCompletedEventHandler
        
        Public Event catalogInventoryStockItemUpdateCompleted As catalogInventoryStockItemUpdateCompletedEventHandler
        
        Public Event catalogInventoryStockItemMultiUpdateCompleted As catalogInventoryStockItemMultiUpdateCompletedEventHandler
        
        ''' <summary>
        ''' These are ordinary events without Custom accessors. AddHandler and RemoveHandler use
        ''' compiler-generated add and remove methods, and the handlers live in each event's hidden
        ''' field rather than in the Events list that Component provides.
        ''' </summary>
        Public Event shoppingCartCreateCompleted As shoppingCartCreateCompletedEventHandler
        
        Public Event shoppingCartInfoCompleted As shoppingCartInfoCompletedEventHandler
        
        Public Event shoppingCartOrderCompleted As shoppingCartOrderCompletedEventHandler
        
        Public Event shoppingCartTotalsCompleted As shoppingCartTotalsCompletedEventHandler
        
        Public Event shoppingCartLicenseCompleted As shoppingCartLicenseCompletedEventHandler
        
        Public Event shoppingCartProductAddCompleted As shoppingCartProductAddCompletedEventHandler
        
        Public Event shoppingCartProductUpdateCompleted As shoppingCartProductUpdateCompletedEventHandler
        
        Public Event shoppingCartProductRemoveCompleted As shoppingCartProductRemoveCompletedEventHandler
        
        Public Event shoppingCartProductListCompleted As shoppingCartProductListCompletedEventHandler
        
        Public Event shoppingCartProductMoveToCustomerQuoteCompleted As shoppingCartProductMoveToCustomerQuoteCompletedEventHandler
        
        ''' <summary>
        ''' A Shared method can also be attached with AddressOf. Because it has no target object,
        ''' the event keeps no subscriber instance alive on its behalf.
        ''' </summary>
        Public Event shoppingCartCustomerSetCompleted As shoppingCartCustomerSetCompletedEventHandler
        
        Public Event shoppingCartCustomerAddressesCompleted As shoppingCartCustomerAddressesCompletedEventHandler
        
        Public Event shoppingCartShippingMethodCompleted As shoppingCartShippingMethodCompletedEventHandler
        
        Public Event shoppingCartShippingListCompleted As shoppingCartShippingListCompletedEventHandler
        
        Public Event shoppingCartPaymentMethodCompleted As shoppingCartPaymentMethodCompletedEventHandler
        
        Public Event shoppingCartPaymentListCompleted As shoppingCartPaymentListCompletedEventHandler
        
        Public Event shoppingCartCouponAddCompleted As shoppingCartCouponAddCompletedEventHandler
        
        Public Event shoppingCartCouponRemoveCompleted As shoppingCartCouponRemoveCompletedEventHandler
        
        ''' <summary>
        ''' The hidden backing field of each event is Private too, so code outside the class cannot
        ''' list or clear the handlers. The only ways to detach are one matching RemoveHandler per
        ''' handler, or letting the whole MagentoService instance become unreachable.
        ''' </summary>
        Public Event catalogProductTagListCompleted As catalogProductTagListCompletedEventHandler
        
        Public Event catalogProductTagInfoCompleted As catalogProductTagInfoCompletedEventHandler
        
        Public Event catalogProductTagAddCompleted As catalogProductTagAddCompletedEventHandler
        
        Public Event catalogProductTagUpdateCompleted As catalogProductTagUpdateCompletedEventHandler
        
        Public Event catalogProductTagRemoveCompleted As catalogProductTagRemoveCompletedEventHandler
        
        ''' <summary>
        ''' Visual Basic does not allow an event whose delegate type has a return value, so each
        ''' handler type here is a Sub. A handler can pass information back only through its
        ''' arguments or through state it shares with other code.
        ''' </summary>
        Public Event giftMessageSetForQuoteCompleted As giftMessageSetForQuoteCompletedEventHandler
        
        Public Event giftMessageSetForQuoteItemCompleted As giftMessageSetForQuoteItemCompletedEventHandler
        
        Public Event giftMessageSetForQuoteProductCompleted As giftMessageSetForQuoteProductCompletedEventHandler
        
        Public Event catalogProductDownloadableLinkAddCompleted As catalogProductDownloadableLinkAddCompletedEventHandler
        
        Public Event catalogProductDownloadableLinkListCompleted As catalogProductDownloadableLinkListCompletedEventHandler
        
        ''' <summary>
        ''' All Partial parts compile into one class. These event declarations could move to another
        ''' part of MagentoService without any change in behaviour, as long as the handler delegate
        ''' types they name stay reachable from that part.
        ''' </summary>
        Public Event catalogProductDownloadableLinkRemoveCompleted As catalogProductDownloadableLinkRemoveCompletedEventHandler
        
    End Class
    
End Namespace
