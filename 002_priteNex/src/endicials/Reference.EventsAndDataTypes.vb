' The rest of the generated EwsLabelService proxy: events, handler delegates, and the request and
' response types as empty placeholders.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace endicials
    
    Partial Public Class EwsLabelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event here is typed by a handler delegate declared in this namespace; in Visual
        ''' Basic only code inside EwsLabelService can RaiseEvent it, while callers attach with
        ''' AddHandler or through a WithEvents field and Handles. Handlers are kept per proxy
        ''' instance, so one attached to one EwsLabelService does not run for calls made through
        ''' another. This one uses GetPackagePickupCancelXMLCompletedEventHandler, declared further
        ''' down.
        ''' </summary>
        Public Event GetPackagePickupCancelXMLCompleted As GetPackagePickupCancelXMLCompletedEventHandler
        
        ''' <summary>
        ''' GetPostageRateTableCompleted and the XML event below take different delegate types, so
        ''' one method can serve both only if its e parameter is widened, for example to Object,
        ''' which Visual Basic's relaxed delegate conversion allows.
        ''' </summary>
        Public Event GetPostageRateTableCompleted As GetPostageRateTableCompletedEventHandler
        
        ''' <summary>
        ''' Several handlers can be attached to one event; they form a multicast delegate and run
        ''' one after another in the order they were added, and an exception thrown by one keeps the
        ''' rest from running.
        ''' </summary>
        Public Event GetPostageRateTableXMLCompleted As GetPostageRateTableXMLCompletedEventHandler
        
        ''' <summary>
        ''' RemoveHandler has to name the same method on the same object that was added; otherwise
        ''' it removes nothing and the first handler keeps running.
        ''' </summary>
        Public Event GetSCANCompleted As GetSCANCompletedEventHandler
        
    End Class
    
    ''' <summary>
    ''' Every handler delegate from here on is a Sub taking sender As Object and an e of an argument
    ''' type named after its operation, so handlers return nothing and get their data through e.
    ''' GeneratedCodeAttribute is metadata for code-analysis tools and has no effect at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub BuyPostageCompletedEventHandler(ByVal sender As Object, ByVal e As BuyPostageCompletedEventArgs)
    
    ''' <summary>
    ''' BuyPostage and BuyPostageXML have separate delegates with separate argument types, a pattern
    ''' that repeats for each operation in this list; a handler written for one of a pair can't be
    ''' attached to the other's event unless its e parameter is widened.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub BuyPostageXMLCompletedEventHandler(ByVal sender As Object, ByVal e As BuyPostageXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Relaxed delegate conversion also lets a handler for this type drop both parameters, as in
    ''' Sub OnDone(), when it only needs to know that the event fired.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CalculateDdpRateCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateDdpRateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CalculateDdpRateXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateDdpRateXMLCompletedEventArgs)
    
    ''' <summary>
    ''' CalculatePostageRate and CalculatePostageRates, below, differ by one letter but are distinct
    ''' delegates with distinct argument types, so the name has to be matched exactly when wiring a
    ''' handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CalculatePostageRateCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CalculatePostageRatesCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRatesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CalculatePostageRatesXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRatesXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CalculatePostageRateXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRateXMLCompletedEventArgs)
    
    ''' <summary>
    ''' These delegates are Public at namespace level, so other code names them as
    ''' endicials.ChangePassPhraseCompletedEventHandler unless it imports the namespace; changing a
    ''' signature here breaks every handler declared against it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ChangePassPhraseCompletedEventHandler(ByVal sender As Object, ByVal e As ChangePassPhraseCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ChangePassPhraseXMLCompletedEventHandler(ByVal sender As Object, ByVal e As ChangePassPhraseXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CloseAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CloseAccountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CloseAccountXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CloseAccountXMLCompletedEventArgs)
    
    ''' <summary>
    ''' CreateDhlgmManifest here and HandleDHLeCManifest further down are separate pairs with
    ''' unrelated argument types, though both names mention a manifest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CreateDhlgmManifestCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDhlgmManifestCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CreateDhlgmManifestXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDhlgmManifestXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetAccountStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetAccountStatusXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountStatusXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Unlike the others, both GetChallengeQuestion delegates take
    ''' System.ComponentModel.AsyncCompletedEventArgs itself, which exposes only Error, Cancelled
    ''' and UserState, so handlers of these two get no result value from e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetChallengeQuestionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetChallengeQuestionXMLCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetExtraServiceRatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtraServiceRatesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetExtraServiceRatesXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtraServiceRatesXMLCompletedEventArgs)
    
    ''' <summary>
    ''' The eight delegates from here to GetPackagePickupXMLCompletedEventHandler cover four pickup
    ''' names, Availability, Cancel, Change and the plain GetPackagePickup, each in a plain and an
    ''' XML form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPackagePickupAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupAvailabilityCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPackagePickupAvailabilityXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupAvailabilityXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPackagePickupCancelCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupCancelCompletedEventArgs)
    
    ''' <summary>
    ''' The GetPackagePickupCancelXMLCompleted event at the top of the class is declared with this
    ''' delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPackagePickupCancelXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupCancelXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPackagePickupChangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupChangeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPackagePickupChangeXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupChangeXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPackagePickupCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPackagePickupXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPicNumberCompletedEventHandler(ByVal sender As Object, ByVal e As GetPicNumberCompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so GetPicNumberXmlCompletedEventHandler and the same
    ''' name spelled with XML are one identifier to the compiler; the casing written here is what
    ''' reflection and other .NET languages see.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPicNumberXmlCompletedEventHandler(ByVal sender As Object, ByVal e As GetPicNumberXmlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPostageLabelCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageLabelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPostageLabelXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageLabelXMLCompletedEventArgs)
    
    ''' <summary>
    ''' The GetPostageRateTableCompleted event above uses this type, and
    ''' GetPostageRateTableXMLCompleted uses the next one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPostageRateTableCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageRateTableCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetPostageRateTableXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageRateTableXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetRefundCompletedEventHandler(ByVal sender As Object, ByVal e As GetRefundCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetRefundXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetRefundXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetRetailAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRetailAccountsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetRetailAccountsXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetRetailAccountsXMLCompletedEventArgs)
    
    ''' <summary>
    ''' The GetSCANCompleted event above is declared with this delegate, so its handlers take a
    ''' GetSCANCompletedEventArgs as e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetSCANCompletedEventHandler(ByVal sender As Object, ByVal e As GetSCANCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetSCANXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetSCANXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetTransactionsListingCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionsListingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetTransactionsListingXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionsListingXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetUserSignUpCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSignUpCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetUserSignUpXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSignUpXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetVersionXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub HandleDHLeCManifestCompletedEventHandler(ByVal sender As Object, ByVal e As HandleDHLeCManifestCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub HandleDHLeCManifestXMLCompletedEventHandler(ByVal sender As Object, ByVal e As HandleDHLeCManifestXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ResetSuspendedAccountCompletedEventHandler(ByVal sender As Object, ByVal e As ResetSuspendedAccountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ResetSuspendedAccountXMLCompletedEventHandler(ByVal sender As Object, ByVal e As ResetSuspendedAccountXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SetAccountFeatureOptInCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountFeatureOptInCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SetAccountFeatureOptInXMLCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountFeatureOptInXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub StatusRequestCompletedEventHandler(ByVal sender As Object, ByVal e As StatusRequestCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub StatusRequestXMLCompletedEventHandler(ByVal sender As Object, ByVal e As StatusRequestXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub UpdatePaymentInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePaymentInformationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub UpdatePaymentInformationXMLCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePaymentInformationXMLCompletedEventArgs)
    
    ''' <summary>
    ''' VoideVSLabelCompletedEventHandler and its XML form end the delegates; the classes that
    ''' follow are the types that XmlSerializer writes and reads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub VoideVSLabelCompletedEventHandler(ByVal sender As Object, ByVal e As VoideVSLabelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub VoideVSLabelXMLCompletedEventHandler(ByVal sender As Object, ByVal e As VoideVSLabelXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class AccountCredentials
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' Each class here whose name ends in Request inherits DataValidator and each whose name ends
    ''' in Response has no base type, so a member added to DataValidator changes what every request
    ''' serializes and leaves every response as it is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class AccountStatusRequest
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' With no members, XmlSerializer builds this type through the implicit public parameterless
    ''' constructor and skips every child element of the reply as unknown, so the object it returns
    ''' carries no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class AccountStatusResponse
    End Class
    
    ''' <summary>
    ''' This is endicials.Address; code outside the namespace that also sees another type named
    ''' Address has to qualify it, since an unqualified Address would be ambiguous there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Address
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' XmlSerializer writes inherited public members as part of the derived type, so
    ''' DataValidator's serialized members appear as elements of this request too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ChangePassPhraseRequest
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' XmlTypeAttribute here sets only a namespace, so XmlSerializer takes the class name,
    ''' ChangePassPhraseRequestResponse as it stands, as the XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ChangePassPhraseRequestResponse
    End Class
    
    ''' <summary>
    ''' CheckingAccount, like CreditCard, Address, PhysicalPickupAddress and the two customs types,
    ''' does not end in Request yet still inherits DataValidator.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CheckingAccount
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' The class is Public and not NotInheritable, so other code may derive from it; XmlSerializer
    ''' writes a derived instance where this type is declared only if the derived type is made known
    ''' to it, for example with XmlInclude.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CloseAccountRequest
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' The long class name is also the XML type name; renaming the class renames the type in the
    ''' serialized XML unless XmlTypeAttribute is given a TypeName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CommonLabelRequestAndPostageRateRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CreateDhlgmManifestRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CreditCard
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' CustomsInfo and CustomsItem are separate types, each inheriting DataValidator directly
    ''' rather than one from the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CustomsInfo
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CustomsItem
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' DHLeCManifestRequest and CreateDhlgmManifestRequest share only their DataValidator base, so
    ''' neither converts to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DHLeCManifestRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DHLeCManifestResponse
    End Class
    
    ''' <summary>
    ''' DataValidator1 is a different type from DataValidator, which the requests inherit; it has no
    ''' base and no members, and no class in this file derives from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DataValidator1
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DdpRateRequest
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' A DdpRateResponse from XmlSerializer differs in nothing from New DdpRateResponse(), since
    ''' the class has nothing to fill.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DdpRateResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DhlgmManifestResponse
    End Class
    
    ''' <summary>
    ''' GetExtraServiceRateResponse is singular while the request that follows is
    ''' GetExtraServiceRatesRequest; they are separate identifiers and have to be written exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class GetExtraServiceRateResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class GetExtraServiceRatesRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class GetTransactionsListingRequest
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' GetVersionResults ends in Results rather than Response but, like the response types, has no
    ''' base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class GetVersionResults
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelNumberRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelNumberResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelRequestResponse
    End Class
    
    ''' <summary>
    ''' ManifestType is a class, not an Enum, so a variable of it starts as Nothing and it has no
    ''' named values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ManifestType
    End Class
    
    ''' <summary>
    ''' The four PackagePickup request classes and PackageStatusRequest share only their
    ''' DataValidator base; none inherits from another, so none converts to another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupAvailabilityRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupCancelRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupChangeRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackageStatusRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackageStatusResponse
    End Class
    
    ''' <summary>
    ''' PhysicalPickupAddress is a separate type from Address even though both inherit
    ''' DataValidator, and XmlSerializer keeps them apart by class name within the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PhysicalPickupAddress
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PicNumberRequest
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' PostageRateRequest and PostageRatesRequest below differ by one letter and are distinct
    ''' types, as are their two Response classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRateRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRateResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRatesRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRatesResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class RecreditRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class RecreditRequestResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class RefundRequest
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' RefundStatus has no base, which groups it with the response types rather than with
    ''' RefundRequest above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class RefundStatus
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ResetSuspendedAccountRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class RetailAccountsRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class RetailAccountsResponse
    End Class
    
    ''' <summary>
    ''' SCANRequest keeps its upper-case name as the XML type name; because Visual Basic ignores
    ''' case, no other type in this namespace can use the same name in another casing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class SCANRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class SetAccountFeatureOptInRequest
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' SetAccountFeatureOptInResult ends in Result and SetPendingCloseAccountResponse, next, in
    ''' Response; both have no base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class SetAccountFeatureOptInResult
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class SetPendingCloseAccountResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionsListingResponse
    End Class
    
    ''' <summary>
    ''' UpdatePaymentInfoRequest abbreviates Info while the delegates above spell out
    ''' UpdatePaymentInformation; to the compiler the two names are unrelated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class UpdatePaymentInfoRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class UpdatePaymentInfoResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class UserSignUpRequest
        Inherits DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class UserSignUpResponse
    End Class
    
    ''' <summary>
    ''' VoidLabelRequest inherits DataValidator like the other requests, and its name is spelled
    ''' without the e found in the VoideVSLabel delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class VoidLabelRequest
        Inherits DataValidator
    End Class
    
    ''' <summary>
    ''' VoidLabelResponse, the last type in the namespace, has no base and no members, so
    ''' deserializing a reply into it reads nothing from that reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class VoidLabelResponse
    End Class
End Namespace
