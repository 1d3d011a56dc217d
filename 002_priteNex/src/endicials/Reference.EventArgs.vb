' Wraps the outcome of asynchronous web service calls so that a completion handler can read a
' typed response object. Each class derives from AsyncCompletedEventArgs and keeps the Object
' array it is given when built. It exposes element 0 of that array through a Result property cast
' to one response type. The classes come in pairs, a plain one and one named with XML, and both
' classes in each pair return the same response type. Reading Result first calls
' RaiseExceptionIfNecessary, so an error or cancellation recorded at construction surfaces as an
' exception before the array is touched.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace endicials
    
    ''' <summary>
    ''' Carries an AccountStatusResponse. DebuggerStepThrough makes the debugger step over its
    ''' members, and DesignerCategory("code") keeps the class in code view instead of a visual
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAccountStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array exactly as it was passed in. Result reads only index 0, so any later
        ''' elements are never exposed by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means only code in this assembly can create one. The exception, cancelled
        ''' and userState arguments go to the base class, which exposes them as Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AccountStatusResponse
            Get
                ' Throws before the cast when the base class recorded a failure or a cancellation.
                ' A non-null Error is rethrown wrapped in a TargetInvocationException, and
                ' Cancelled set to True gives an InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Example: with results = {statusObject}, Error Nothing and Cancelled False, the
                ' getter returns that same AccountStatusResponse object. If results(0) is Nothing,
                ' it returns Nothing without raising an error.
                Return CType(Me.results(0),AccountStatusResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named twin of the class above. It returns the same AccountStatusResponse type and
    ''' applies the same error and cancellation checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAccountStatusXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results reference is stored without any check. A Nothing array is accepted here and
        ''' only fails later, with a NullReferenceException, when Result is read after a successful
        ''' completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AccountStatusResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' CType raises InvalidCastException for an object of any other type, so results(0)
                ' must hold an AccountStatusResponse or Nothing.
                Return CType(Me.results(0),AccountStatusResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a LabelRequestResponse taken from the first slot of the results array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPostageLabelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Passing a non-null exception marks the completion as failed. After that, Result can
        ''' never be read without throwing, whatever the array holds.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LabelRequestResponse
            Get
                ' The check runs first, so a failed call with an empty results array yields the
                ' wrapped error rather than an IndexOutOfRangeException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LabelRequestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart whose Result is also a LabelRequestResponse, so a handler can read
    ''' either class the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPostageLabelXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the reference is kept. The array object itself is not changed by this class,
            ' and later changes to it by other code would show up in Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LabelRequestResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' On a successful completion, an empty results array makes this index throw
                ' IndexOutOfRangeException, because at least one element is required.
                Return CType(Me.results(0),LabelRequestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a GetVersionResults object. This is the first class in the file whose result type is
    ''' not named as a response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned, so repeated reads of Result see the
        ''' same element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Cancelled and exception are independent arguments. If both are set, the base class check
        ''' reports the error rather than the cancellation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetVersionResults
            Get
                ' Each read of Result repeats this check, so a handler that catches the exception
                ' and reads again gets the same exception again.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetVersionResults)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant that also yields GetVersionResults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVersionXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState travels untouched to the base class, so a caller can match this completion to
        ''' the call that started it by comparing UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetVersionResults
            Get
                Me.RaiseExceptionIfNecessary
                ' The value is returned as stored, not copied, so changes a handler makes to the
                ' returned GetVersionResults are visible to other readers of Result.
                Return CType(Me.results(0),GetVersionResults)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a VoidLabelResponse. The class name is used exactly as it stands.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VoideVSLabelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No argument is validated here, and all checks are deferred to the Result getter.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VoidLabelResponse
            Get
                ' Example: if cancelled was True and exception was Nothing, this throws
                ' InvalidOperationException, and the VoidLabelResponse in results(0) is never
                ' returned.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VoidLabelResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant, again typed as VoidLabelResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VoideVSLabelXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Not exposed directly, so Result is the only public way to reach the stored response.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As VoidLabelResponse
            Get
                ' Same guard as in the other classes: Error is checked first, then Cancelled, and
                ' only a clean completion reaches the cast below.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VoidLabelResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a RecreditRequestResponse, even though the class name refers to buying postage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BuyPostageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor receives the error and cancel state before the results are stored,
        ''' so the object is fully initialised before any handler can read it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RecreditRequestResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType still performs a checked conversion, so a
                ' mismatched element fails here rather than being silently converted.
                Return CType(Me.results(0),RecreditRequestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart with the same RecreditRequestResponse result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BuyPostageXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array may contain more than one element, but only index 0 is ever read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RecreditRequestResponse
            Get
                ' A handler that reads Result without checking Error or Cancelled first must be
                ' ready for the exceptions this call raises.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RecreditRequestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a DdpRateResponse read from results(0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculateDdpRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' All four arguments are required positionally, and none of them is optional or defaulted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DdpRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {rate} with no error returns rate. results = {Nothing}
                ' returns Nothing, so a handler should test for Nothing before using the value.
                Return CType(Me.results(0),DdpRateResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant, also typed as DdpRateResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculateDdpRateXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only, with no setter, so the stored response cannot be replaced through this class.
        ''' </summary>
        Public ReadOnly Property Result() As DdpRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of another type stored here would throw InvalidCastException on every
                ' successful read.
                Return CType(Me.results(0),DdpRateResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a single PostageRateResponse. Compare the plural PostageRatesResponse classes
    ''' further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculatePostageRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend construction keeps callers outside the assembly from forging a completion with an
        ''' arbitrary result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PostageRateResponse
            Get
                ' The exceptions thrown here come from the base class and are not caught in this
                ' getter, so they reach whichever handler reads Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PostageRateResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart returning PostageRateResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculatePostageRateXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Storing the reference happens after MyBase.New, as Visual Basic requires the base
            ' constructor call to be the first statement.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PostageRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' This returns the first element only, even if the array was built with further
                ' values.
                Return CType(Me.results(0),PostageRateResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a GetExtraServiceRateResponse. The class name is plural but the result type is
    ''' singular.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetExtraServiceRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception may be Nothing for success. Any non-null value turns every later Result read
        ''' into a TargetInvocationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetExtraServiceRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' If Error and Cancelled are both clear, the only remaining ways to fail are a
                ' missing array, an empty array or a wrong element type.
                Return CType(Me.results(0),GetExtraServiceRateResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant with the same GetExtraServiceRateResponse result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetExtraServiceRatesXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetExtraServiceRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the element unchanged. No defaulting happens when it is Nothing.
                Return CType(Me.results(0),GetExtraServiceRateResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a LabelNumberResponse. The class name is used as it stands.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPicNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Example: New({resp}, Nothing, False, token) gives Error Nothing, Cancelled False and
        ''' UserState token, and Result then returns resp.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LabelNumberResponse
            Get
                ' Checked on every read rather than once, because the base state could in
                ' principle be inspected at any time after construction.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LabelNumberResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart, spelled with Xml rather than XML, and also returning
    ''' LabelNumberResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPicNumberXmlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LabelNumberResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing results array here throws NullReferenceException, which is not wrapped
                ' the way a recorded Error is.
                Return CType(Me.results(0),LabelNumberResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a SetAccountFeatureOptInResult, named as a result rather than a response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAccountFeatureOptInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The same argument order is used in every class in this file: results, exception,
        ''' cancelled, userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SetAccountFeatureOptInResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: Cancelled True and Error Nothing throws InvalidOperationException
                ' before this line, even if results(0) holds a valid SetAccountFeatureOptInResult.
                Return CType(Me.results(0),SetAccountFeatureOptInResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant, also typed as SetAccountFeatureOptInResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAccountFeatureOptInXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SetAccountFeatureOptInResult
            Get
                ' Guard first, cast second. Swapping these steps would let a failed call return
                ' stale or missing data instead of reporting its error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SetAccountFeatureOptInResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes an UpdatePaymentInfoResponse taken from results(0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePaymentInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps exception as Error. This class adds no fields beyond the results
        ''' array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdatePaymentInfoResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned UpdatePaymentInfoResponse is whatever object sits in slot 0. A
                ' Nothing there is passed straight through.
                Return CType(Me.results(0),UpdatePaymentInfoResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart, also returning UpdatePaymentInfoResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePaymentInformationXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdatePaymentInfoResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of any other type raises InvalidCastException on every successful
                ' read.
                Return CType(Me.results(0),UpdatePaymentInfoResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a ChangePassPhraseRequestResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangePassPhraseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Nothing here copies or inspects the results array, so construction never fails on bad
        ''' result data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ChangePassPhraseRequestResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {} with Error Nothing and Cancelled False throws
                ' IndexOutOfRangeException here, because index 0 does not exist.
                Return CType(Me.results(0),ChangePassPhraseRequestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant, again typed as ChangePassPhraseRequestResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangePassPhraseXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ChangePassPhraseRequestResponse
            Get
                ' When Error is set, the original exception is reachable as InnerException of the
                ' TargetInvocationException thrown here.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChangePassPhraseRequestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a PostageRatesResponse, the plural counterpart of the PostageRateResponse classes
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculatePostageRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores one array that can hold any object. The typing to PostageRatesResponse happens
        ''' only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PostageRatesResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if results(0) is Nothing, so callers must handle an absent
                ' response as well as the exceptions above.
                Return CType(Me.results(0),PostageRatesResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart with the same PostageRatesResponse result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculatePostageRatesXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PostageRatesResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading Result twice returns the same reference both times, because neither the
                ' field nor the array slot is reassigned here.
                Return CType(Me.results(0),PostageRatesResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a SetPendingCloseAccountResponse, so the result type's name differs from the class
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CloseAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only the first argument is kept here. The other three are handed to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SetPendingCloseAccountResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast targets SetPendingCloseAccountResponse, so results(0) must hold that
                ' type for a successful read.
                Return CType(Me.results(0),SetPendingCloseAccountResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant, also typed as SetPendingCloseAccountResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CloseAccountXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SetPendingCloseAccountResponse
            Get
                ' Cancellation is reported even when results(0) holds a usable value, because the
                ' check throws first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SetPendingCloseAccountResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a DhlgmManifestResponse. The type name is used exactly as it stands.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateDhlgmManifestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A completion built with cancelled True behaves the same whether or not results holds
        ''' data, because Result throws before reading it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DhlgmManifestResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {manifestResp}, Error Nothing and Cancelled False returns
                ' manifestResp unchanged.
                Return CType(Me.results(0),DhlgmManifestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart returning DhlgmManifestResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateDhlgmManifestXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DhlgmManifestResponse
            Get
                ' The check comes first, so a Nothing array on a failed call still reports the
                ' recorded error rather than a NullReferenceException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DhlgmManifestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a DHLeCManifestResponse. The type name is used exactly as it stands.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HandleDHLeCManifestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' All four arguments reach their storage unchanged, and nothing here raises an exception.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DHLeCManifestResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Only slot 0 is read. A result that carried several values would need a different
                ' property to reach them.
                Return CType(Me.results(0),DHLeCManifestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant, also typed as DHLeCManifestResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HandleDHLeCManifestXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DHLeCManifestResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of any other type raises InvalidCastException, not a
                ' TargetInvocationException, so handlers may see either kind.
                Return CType(Me.results(0),DHLeCManifestResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a PackageStatusResponse read from results(0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StatusRequestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The class keeps no reference to the object that created it. It sees only the four
        ''' arguments passed here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackageStatusResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: Error set to some exception E throws TargetInvocationException with
                ' InnerException E before this line runs.
                Return CType(Me.results(0),PackageStatusResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart returning PackageStatusResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StatusRequestXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackageStatusResponse
            Get
                ' Cancelled is checked only after Error, so a call that both failed and was
                ' cancelled reports the failure.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PackageStatusResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a RetailAccountsResponse taken from the first array slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRetailAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' results may be any Object array. Its element type is not checked until Result casts
        ''' element 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RetailAccountsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored object itself, so a handler and any other reader share one
                ' RetailAccountsResponse instance.
                Return CType(Me.results(0),RetailAccountsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant, also typed as RetailAccountsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRetailAccountsXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RetailAccountsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The first element is the only one read. An empty array on success throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),RetailAccountsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a UserSignUpResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUserSignUpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' As in every class here, the Friend constructor is the only way to set the results, and
        ''' there is no setter afterwards.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UserSignUpResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing} with no error returns Nothing, and results =
                ' {signUp} returns signUp.
                Return CType(Me.results(0),UserSignUpResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart, also returning UserSignUpResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUserSignUpXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UserSignUpResponse
            Get
                ' Every read runs this guard, and there is no cached flag that skips it after the
                ' first successful read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UserSignUpResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a TransactionsListingResponse read from results(0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionsListingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class stores cancelled as Cancelled, which this class consults only through
        ''' RaiseExceptionIfNecessary.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TransactionsListingResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only for a TransactionsListingResponse or Nothing. Anything
                ' else throws InvalidCastException.
                Return CType(Me.results(0),TransactionsListingResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named variant, also typed as TransactionsListingResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionsListingXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TransactionsListingResponse
            Get
                ' Throws TargetInvocationException for a recorded error or
                ' InvalidOperationException for a cancellation, in that order of precedence.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),TransactionsListingResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes a PackagePickupChangeResponse. This is the last plain-named class in the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupChangeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No validation happens here. A Nothing results array is stored as is and matters only if
        ''' a successful Result read follows.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupChangeResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {change}, Error Nothing and Cancelled False returns change.
                Return CType(Me.results(0),PackagePickupChangeResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML-named counterpart, returning PackagePickupChangeResponse like its plain twin.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupChangeXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept for the lifetime of the object. Nothing in this class clears or replaces the
            ' stored array.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupChangeResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Reached only after a clean completion. The value comes from slot 0 with no
                ' default when that slot is Nothing.
                Return CType(Me.results(0),PackagePickupChangeResponse)
            End Get
        End Property
    End Class
    
End Namespace
