' The rest of the generated OMS proxy: handler delegates, event arguments, and the data types as
' empty placeholders; each enum member is a placeholder.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreOrders
    
    ''' <summary>
    ''' Signature an AddProduct completion handler must match; e exposes an AddProductResult through
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub AddProductCompletedEventHandler(ByVal sender As Object, ByVal e As AddProductCompletedEventArgs)
    
    ''' <summary>
    ''' Pairs the outcome of an AddProduct call with its reply. The AsyncCompletedEventArgs base
    ''' keeps the exception, the cancelled flag and the caller's state, and results keeps the reply
    ''' values, with the AddProductResult at element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddProductCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array as handed to the constructor, held by reference; Result reads only element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly builds these args; the last three
        ''' arguments go unchanged to the base constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddProductResult
            Get
                ' Throws before results is read: a TargetInvocationException with the call's
                ' exception inside when Error is set, or an InvalidOperationException when
                ' Cancelled is True.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields Nothing; an element that is not an AddProductResult
                ' throws InvalidCastException.
                Return CType(Me.results(0),AddProductResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for SaveOffer; e carries a SaveOfferResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub SaveOfferCompletedEventHandler(ByVal sender As Object, ByVal e As SaveOfferCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a SaveOffer reply; Result checks the base's error and cancellation state, then casts
    ''' element 0 of results to SaveOfferResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveOfferCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SaveOfferResult
            Get
                ' Example: for a cancelled call, reading Result throws InvalidOperationException
                ' even when results holds a value. Handlers should test e.Error and e.Cancelled
                ' first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveOfferResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for AddPurchaseOrder; e carries an AddPurchaseOrderResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub AddPurchaseOrderCompletedEventHandler(ByVal sender As Object, ByVal e As AddPurchaseOrderCompletedEventArgs)
    
    ''' <summary>
    ''' Holds an AddPurchaseOrder reply, read as an AddPurchaseOrderResult at element 0 of results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPurchaseOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' With exception Nothing and cancelled False, the later check in Result passes and the
        ''' cast runs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddPurchaseOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddPurchaseOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for SaveExpectedArrival.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub SaveExpectedArrivalCompletedEventHandler(ByVal sender As Object, ByVal e As SaveExpectedArrivalCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a SaveExpectedArrival reply; Result gives element 0 of results as a
    ''' SaveExpectedArrivalResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveExpectedArrivalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SaveExpectedArrivalResult
            Get
                ' Reading Result again repeats this check and the cast; no value is cached between
                ' reads.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveExpectedArrivalResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for CancelExpectedArrival.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub CancelExpectedArrivalCompletedEventHandler(ByVal sender As Object, ByVal e As CancelExpectedArrivalCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a CancelExpectedArrival reply, with a CancelExpectedArrivalResult at element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelExpectedArrivalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CancelExpectedArrivalResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CancelExpectedArrivalResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for CancelExpectedArrivalComponent; a separate delegate from
    ''' CancelExpectedArrival's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub CancelExpectedArrivalComponentCompletedEventHandler(ByVal sender As Object, ByVal e As CancelExpectedArrivalComponentCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a CancelExpectedArrivalComponent reply. Its Result has the same type as
    ''' CancelExpectedArrival's, so code that reads either result can share one routine.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelExpectedArrivalComponentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed CancelExpectedArrivalResult rather than a result type of its own.
        ''' </summary>
        Public ReadOnly Property Result() As CancelExpectedArrivalResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CancelExpectedArrivalResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetOrderInfo; e carries an OrderInqRecord.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetOrderInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrderInfoCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetOrderInfo reply; Result yields an OrderInqRecord, one of the types here that
    ''' derive from MarshalByRefObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrderInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns one record, not an array, unlike most of the Get calls in this set.
        ''' </summary>
        Public ReadOnly Property Result() As OrderInqRecord
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),OrderInqRecord)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetOffers; e carries an array of GetOfferResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetOffersCompletedEventHandler(ByVal sender As Object, ByVal e As GetOffersCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetOffers reply, whose element 0 is an array of GetOfferResult rather than a single
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOffersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A zero-length array passes through unchanged, but a Nothing element comes back as
        ''' Nothing, so a loop over the result must test for Nothing first.
        ''' </summary>
        Public ReadOnly Property Result() As GetOfferResult()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is to the array type itself: an Object array holding GetOfferResult
                ' items would not convert, and would throw InvalidCastException.
                Return CType(Me.results(0),GetOfferResult())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for AddMailer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub AddMailerCompletedEventHandler(ByVal sender As Object, ByVal e As AddMailerCompletedEventArgs)
    
    ''' <summary>
    ''' Holds an AddMailer reply, with an AddMailerResult at element 0 of results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddMailerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddMailerResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddMailerResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for AddPreRegisteredUser.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub AddPreRegisteredUserCompletedEventHandler(ByVal sender As Object, ByVal e As AddPreRegisteredUserCompletedEventArgs)
    
    ''' <summary>
    ''' Holds an AddPreRegisteredUser reply; its result type is named AddPreRegUserResult, not after
    ''' the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPreRegisteredUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddPreRegUserResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddPreRegUserResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetDetailedBilling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetDetailedBillingCompletedEventHandler(ByVal sender As Object, ByVal e As GetDetailedBillingCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetDetailedBilling reply; element 0 of results is a BillingDetail array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDetailedBillingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same array object on every read, not a copy, so changes a handler makes to
        ''' its items show in later reads.
        ''' </summary>
        Public ReadOnly Property Result() As BillingDetail()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BillingDetail())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetProductShipmentAllProds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetProductShipmentAllProdsCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductShipmentAllProdsCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetProductShipmentAllProds reply. Element 0 is a ProductShipment array, the same
    ''' element type the ProdList variant returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProductShipmentAllProdsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ProductShipment()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProductShipment())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetProductShipmentProdList; separate from the AllProds handler,
    ''' though both results are ProductShipment arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetProductShipmentProdListCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductShipmentProdListCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetProductShipmentProdList reply, read as a ProductShipment array at element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProductShipmentProdListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ProductShipment()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProductShipment())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetShippingActivity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetShippingActivityCompletedEventHandler(ByVal sender As Object, ByVal e As GetShippingActivityCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetShippingActivity reply, whose element 0 is a ShippingActivity array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShippingActivityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShippingActivity()
            Get
                ' On error or cancellation this throws, so Result either returns element 0 as
                ' stored or returns nothing at all.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ShippingActivity())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetProductReturns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetProductReturnsCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductReturnsCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetProductReturns reply; element 0 is a ProductReturns array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProductReturnsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ProductReturns()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProductReturns())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetProductSerialNumbers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetProductSerialNumbersCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductSerialNumbersCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetProductSerialNumbers reply. Element 0 is a ProductSerialNumbers array, a
    ''' different type from the SerialNumbers class declared further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProductSerialNumbersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ProductSerialNumbers()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProductSerialNumbers())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetShippingCharge.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetShippingChargeCompletedEventHandler(ByVal sender As Object, ByVal e As GetShippingChargeCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetShippingCharge reply; despite the singular call name, element 0 is a
    ''' ShippingCharges array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShippingChargeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShippingCharges()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ShippingCharges())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for AddOrder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub AddOrderCompletedEventHandler(ByVal sender As Object, ByVal e As AddOrderCompletedEventArgs)
    
    ''' <summary>
    ''' Holds an AddOrder reply, with an AddOrderResult at element 0; AddOrderResult declares no
    ''' base class and no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddOrderResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddOrderResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for AddSizeColorCluster.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub AddSizeColorClusterCompletedEventHandler(ByVal sender As Object, ByVal e As AddSizeColorClusterCompletedEventArgs)
    
    ''' <summary>
    ''' Holds an AddSizeColorCluster reply as an AddSizeColorClusterResult at element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddSizeColorClusterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddSizeColorClusterResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddSizeColorClusterResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for AddProductListCluster.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub AddProductListClusterCompletedEventHandler(ByVal sender As Object, ByVal e As AddProductListClusterCompletedEventArgs)
    
    ''' <summary>
    ''' Holds an AddProductListCluster reply as an AddProductListClusterResult at element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddProductListClusterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddProductListClusterResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddProductListClusterResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for CreateProductFromJSON; e carries a Product.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub CreateProductFromJSONCompletedEventHandler(ByVal sender As Object, ByVal e As CreateProductFromJSONCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a CreateProductFromJSON reply; Result is a Product object itself rather than a result
    ''' wrapper like those of the Add calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateProductFromJSONCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Product
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Product)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for CreateOfferFromJSON; e carries an Offer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub CreateOfferFromJSONCompletedEventHandler(ByVal sender As Object, ByVal e As CreateOfferFromJSONCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a CreateOfferFromJSON reply, read as an Offer at element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateOfferFromJSONCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Offer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Offer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for CreateExpectedArrivalFromJSON.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub CreateExpectedArrivalFromJSONCompletedEventHandler(ByVal sender As Object, ByVal e As CreateExpectedArrivalFromJSONCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a CreateExpectedArrivalFromJSON reply. Result is a single ExpectedArrival, whereas
    ''' GetExpectedArrivals returns an array of the distinct ExpectedArrivals type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateExpectedArrivalFromJSONCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ExpectedArrival
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ExpectedArrival)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for CreatePurchaseOrderFromJSON.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub CreatePurchaseOrderFromJSONCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePurchaseOrderFromJSONCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a CreatePurchaseOrderFromJSON reply, read as a PurchaseOrder at element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePurchaseOrderFromJSONCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PurchaseOrder
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PurchaseOrder)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for CreateUserPreRegisteredFromJSON.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub CreateUserPreRegisteredFromJSONCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUserPreRegisteredFromJSONCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a CreateUserPreRegisteredFromJSON reply as a UserPreRegistered at element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateUserPreRegisteredFromJSONCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UserPreRegistered
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UserPreRegistered)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for CreateSizeColorClusterFromJSON.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub CreateSizeColorClusterFromJSONCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSizeColorClusterFromJSONCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a CreateSizeColorClusterFromJSON reply as a SizeColorCluster, a type that declares no
    ''' base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateSizeColorClusterFromJSONCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SizeColorCluster
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SizeColorCluster)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for CreateProductListClusterFromJSON.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub CreateProductListClusterFromJSONCompletedEventHandler(ByVal sender As Object, ByVal e As CreateProductListClusterFromJSONCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a CreateProductListClusterFromJSON reply as a ProductListCluster at element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateProductListClusterFromJSONCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ProductListCluster
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProductListCluster)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetProductAvailabilities.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetProductAvailabilitiesCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductAvailabilitiesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetProductAvailabilities reply; element 0 is a ProductAvailabilities array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProductAvailabilitiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ProductAvailabilities()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProductAvailabilities())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetProduct; e carries a GetProductResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetProductCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetProduct reply; like GetOrderInfo, it yields one object, a GetProductResult, not
    ''' an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetProductCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetProductResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetProductResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler for GetExpectedArrivals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetExpectedArrivalsCompletedEventHandler(ByVal sender As Object, ByVal e As GetExpectedArrivalsCompletedEventArgs)
    
    ''' <summary>
    ''' Holds a GetExpectedArrivals reply; element 0 is an ExpectedArrivals array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetExpectedArrivalsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ExpectedArrivals()
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 is Nothing, Result returns Nothing rather than an empty array.
                Return CType(Me.results(0),ExpectedArrivals())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' SOAP header type for authentication. Deriving from SoapHeader lets a proxy carry it in the
    ''' envelope's Header element, and it adds no members beyond SoapHeader's own. IsNullable False
    ''' on its root means the serializer writes no xsi:nil marker for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://omscom/", IsNullable:=false)>  _
    Public Class AuthenticationHeader
        Inherits System.Web.Services.Protocols.SoapHeader
    End Class
    
    ''' <summary>
    ''' A second SOAP header type with the same shape as AuthenticationHeader: a SoapHeader base, no
    ''' members of its own, and the same root namespace and nullability setting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://omscom/", IsNullable:=false)>  _
    Public Class DebugHeader
        Inherits System.Web.Services.Protocols.SoapHeader
    End Class
    
    ''' <summary>
    ''' Serialized by member name in the service's XML namespace. Its one member has value 0, so any
    ''' field of this type defaults to Backorder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Enum BackorderTreatment
        ''' <summary>
        ''' Written to XML as the text Backorder, its member name, since no XmlEnum attribute
        ''' renames it.
        ''' </summary>
        Backorder
    End Enum
    
    ''' <summary>
    ''' Serialized enum with Daily as its only member, value 0 and therefore the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Enum CountFrequency
        Daily
    End Enum
    
    ''' <summary>
    ''' Only member is Monthly, value 0, the same member name ScheduleType uses; the two remain
    ''' distinct XML types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Enum CycleType
        Monthly
    End Enum
    
    ''' <summary>
    ''' One member, DayOfMonth, value 0 and the default for new fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Enum MonthlyRecurrenceTypes
        DayOfMonth
    End Enum
    
    ''' <summary>
    ''' Holds only Indefinite, value 0, so an unset field of this type reads as Indefinite.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Enum RecurrenceDurationType
        Indefinite
    End Enum
    
    ''' <summary>
    ''' Only member is Monthly, value 0; a separate type from CycleType despite the shared member
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Enum ScheduleType
        Monthly
    End Enum
    
    ''' <summary>
    ''' Only member is Sequential, value 0 and the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Enum VersionSequence
        Sequential
    End Enum
    
    ''' <summary>
    ''' Only member is Pounds, value 0, so a WeightType field left unset reads as Pounds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Enum WeightType
        Pounds
    End Enum
    
    ''' <summary>
    ''' Result type of AddOrder; with no base class and no members, a deserialized instance holds no
    ''' data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class AddOrderResult
    End Class
    
    ''' <summary>
    ''' Result type of AddProductListCluster; like the other Add result types here, it declares
    ''' nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class AddProductListClusterResult
    End Class
    
    ''' <summary>
    ''' Result type of AddProduct, read by AddProductCompletedEventArgs.Result; declares no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class AddProductResult
    End Class
    
    ''' <summary>
    ''' Result type of AddPurchaseOrder; a plain class with no base and no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class AddPurchaseOrderResult
    End Class
    
    ''' <summary>
    ''' Result type of AddSizeColorCluster; no base, no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class AddSizeColorClusterResult
    End Class
    
    ''' <summary>
    ''' Derives from MarshalByRefObject, so across an application-domain boundary it is passed by
    ''' reference through a proxy rather than copied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class AddressType
        Inherits MarshalByRefObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized under its own class name in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class AllowedOfferQuantity
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ApprovalGroupUser
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Another MarshalByRefObject-based type, so it is remoted by reference, not copied, across
    ''' application domains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class BOMProductType
        Inherits MarshalByRefObject
    End Class
    
    ''' <summary>
    ''' Element type of the GetDetailedBilling result array; all its members come from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class BillingDetail
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Shared result type of CancelExpectedArrival and CancelExpectedArrivalComponent; no base
    ''' class, no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CancelExpectedArrivalResult
    End Class
    
    ''' <summary>
    ''' PMObject subclass whose XML type name is CategoryGroup; declares no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CategoryGroup
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds no members to PMObject; a separate XML type from CategoryGroup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CategoryGroupDetail
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ClusterSurcharge
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Shares its name with System.Drawing.Color, so code that imports both namespaces must qualify
    ''' which one it means.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Color
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own, serialized as ColorClass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ColorClass
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Serialized under the service namespace as CostCenter; no members beyond PMObject's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CostCenter
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Coupon
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as CustomCategory; declares no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CustomCategory
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' A separate XML type from CustomCategory, with the same empty PMObject shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CustomCategoryDef
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it carries comes from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CustomerProject
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CustomizationCode
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds no members to PMObject; serialized as CustomizationProfile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CustomizationProfile
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass; declares nothing itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class DiscountCode
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Serialized as DropShipSupplier; members, if any, come only from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class DropShipSupplier
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Returned singly by CreateExpectedArrivalFromJSON; not the element type of
    ''' GetExpectedArrivals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ExpectedArrival
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Element type of the GetExpectedArrivals result array. It is a sibling of ExpectedArrival
    ''' under PMObject, so an instance of one cannot be cast to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ExpectedArrivals
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class FreightAccount
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized as FreightCarrier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class FreightCarrier
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, a separate XML type from FreightCarrier and FreightService.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class FreightCode
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class FreightService
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Serialized as GLCode; declares no members beyond PMObject's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class GLCode
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Element type of the GetOffers result array; an Object array of these would not cast to the
    ''' array Result expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class GetOfferResult
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Returned singly by GetProduct through GetProductCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class GetProductResult
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class GiftCertificate
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized as Job.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Job
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as KitComponent; declares no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class KitComponent
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it carries comes from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class MailerClass
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Derives from PMObject despite its Type suffix, unlike the MarshalByRefObject types such as
    ''' AddressType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class NoChargeType
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Serialized as OMSSystem; a separate type from PMSystem, though both derive from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OMSSystem
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ORDOBY
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' A separate XML type from ORDOBY, with the same empty PMObject shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ORDOBYID
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Returned by CreateOfferFromJSON; declares no members beyond PMObject's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Offer
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferCategory
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as OfferCustomization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferCustomization
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferHeader
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' A separate type from OfferHeader, though both add nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferIDHeader
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as OfferImage; a separate type from OfferImages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferImage
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' A separate XML type from OfferImage; no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferImages
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds no members to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferInfo
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as OfferLinks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferLinks
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it carries comes from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferOrdered
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferPricing
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Serialized as OfferRecurrence; declares nothing beyond PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferRecurrence
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferRestriction
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as OfferSettings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferSettings
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Declares no members; a separate type from OfferSortGroupXRef.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferSortGroup
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferSortGroupXRef
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferStatus
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Serialized as OfferStrings; adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferStrings
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' MarshalByRefObject-based, so it is remoted by reference rather than copied; it does not
    ''' share PMObject's base with the other Offer types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferType
        Inherits MarshalByRefObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferVariable
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized as OnOrder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OnOrder
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass; a separate type from OrderHeader and OrderInqRecord.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Order
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Same empty PMObject shape as OrderShipTo, but a distinct XML type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderBillTo
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it carries comes from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderClassification
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as OrderEntryView.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderEntryView
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' MarshalByRefObject-based, unlike OrderHeader, which derives from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderHeadType
        Inherits MarshalByRefObject
    End Class
    
    ''' <summary>
    ''' Adds no members to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderHeader
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Returned by GetOrderInfo; derives from MarshalByRefObject, so an instance crossing
    ''' application domains is passed by reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderInqRecord
        Inherits MarshalByRefObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderMailer
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Serialized as OrderMoney; declares nothing beyond PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderMoney
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderPayment
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as OrderRecurrenceSchedule.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderRecurrenceSchedule
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Same empty shape as OrderBillTo, under its own XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderShipTo
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderShipping
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' MarshalByRefObject-based status type, remoted by reference rather than copied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderStatusType
        Inherits MarshalByRefObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderVariable
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized as OrderedBy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderedBy
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as Owner.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Owner
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' A separate type from OMSSystem, though both add nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PMSystem
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it carries comes from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PMSystemCategory
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' MarshalByRefObject-based, so it is passed by reference across application domains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PackagesType
        Inherits MarshalByRefObject
    End Class
    
    ''' <summary>
    ''' Derives from PMObject despite its Type suffix, unlike PackagesType just above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PaymentType
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own; the Person types below are separate classes,
    ''' not subclasses of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Person
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized as PersonAddress.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PersonAddress
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as PersonBilling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PersonBilling
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PersonCompany
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Declares no members beyond PMObject's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PersonContact
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as PersonName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PersonName
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PersonVariable
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass; a separate type from PickPackType, which is MarshalByRefObject-based.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PickPack
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' MarshalByRefObject-based, so it is remoted by reference, not copied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PickPackProductType
        Inherits MarshalByRefObject
    End Class
    
    ''' <summary>
    ''' Same MarshalByRefObject base as PickPackProductType, under its own XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PickPackType
        Inherits MarshalByRefObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PriceBreaks
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Serialized as PriceClass; adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PriceClass
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it carries comes from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PriceFamily
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as PricingDetail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PricingDetail
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds no members to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PricingStructure
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Returned by CreateProductFromJSON; declares nothing beyond PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Product
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductAcquisition
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized as ProductCharacteristics.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductCharacteristics
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Derives from PMObject, unlike ProductListCluster, which declares no base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductCluster
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductHeader
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Declares no base and no members, unlike ProductIDHeader and ProductIDSort, which derive from
    ''' PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductID
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as ProductIDHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductIDHeader
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductIDSort
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductKit
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Returned by CreateProductListClusterFromJSON; no base class and no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductListCluster
    End Class
    
    ''' <summary>
    ''' Everything it carries comes from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductOptional
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Element type of the GetProductReturns result array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductReturns
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Element type of the GetProductSerialNumbers result array; a separate type from
    ''' SerialNumbers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductSerialNumbers
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Element type shared by the GetProductShipmentAllProds and GetProductShipmentProdList result
    ''' arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductShipment
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductSort
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized as ProductSortGroup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductSortGroup
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductSortLevel
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Derives from PMObject despite its Type suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductType
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as ProductValuation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductValuation
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds no members to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductVariable
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductVersion
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it carries comes from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Profile
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Returned by CreatePurchaseOrderFromJSON; declares nothing beyond PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PurchaseOrder
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as PurchaseOrderProduct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PurchaseOrderProduct
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class RawMaterial
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class RecurrenceScheduleShippingOption
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Serialized as RemoteSystem; everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class RemoteSystem
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds no members to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ResponseMedia
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as RevenueCenter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class RevenueCenter
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Result type of SaveExpectedArrival; no base class, no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class SaveExpectedArrivalResult
    End Class
    
    ''' <summary>
    ''' Result type of SaveOffer; a plain class that declares nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class SaveOfferResult
    End Class
    
    ''' <summary>
    ''' No base and no members; not the element type of GetProductSerialNumbers, which uses
    ''' ProductSerialNumbers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class SerialNumbers
    End Class
    
    ''' <summary>
    ''' Element type of the GetShippingActivity result array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ShippingActivity
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ShippingCategory
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Element type of the GetShippingCharge result array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ShippingCharges
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized as SignatureRequired.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class SignatureRequired
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Shares its name with System.Drawing.Size, so code that imports both namespaces must qualify
    ''' which one it means.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Size
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as SizeClass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class SizeClass
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Returned by CreateSizeColorClusterFromJSON; no base class and no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class SizeColorCluster
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Source
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' A separate type from Source, with the same empty PMObject shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class SourceDetail
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class SupplierPart
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject; serialized as UnitOfMeasure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class UnitOfMeasure
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as UniversalProductCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class UniversalProductCode
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it carries comes from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Upsell
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds no members to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class UserCategoryRestriction
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class UserDefinedChoice
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Returned by CreateUserPreRegisteredFromJSON; declares nothing beyond PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class UserPreRegistered
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass, serialized as VariableField.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class VariableField
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Adds nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class Vendor
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' A separate type from VersionStatus, though both add nothing to PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class VersionDisposition
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' Everything it holds is inherited from PMObject.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class VersionStatus
        Inherits PMObject
    End Class
    
    ''' <summary>
    ''' PMObject subclass with no members of its own, serialized as WarehouseLevels.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class WarehouseLevels
        Inherits PMObject
    End Class
End Namespace
