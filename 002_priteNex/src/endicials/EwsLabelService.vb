' Acts as a SOAP-over-HTTP client for the label service, inheriting request building,
' serialization and transport from SoapHttpClientProtocol. The constructor takes the endpoint
' address from application settings and uses it to decide whether to send the caller's default
' Windows credentials. The Url and UseDefaultCredentials properties share the
' useDefaultCredentialsSetExplicitly flag. A credential choice made automatically for a local-file
' endpoint is therefore undone when the endpoint moves elsewhere, while a choice the caller made
' is kept. Each service operation has a plain and an XML-suffixed variant, reflected in paired
' callback fields and completion events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace endicials
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EwsLabelServiceSoap", [Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DataValidator1)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DataValidator))>  _
    Partial Public Class EwsLabelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback fields come in pairs per operation, one for the plain variant and one for the
        ''' XML variant, each typed as SendOrPostCallback, the delegate shape a
        ''' SynchronizationContext posts to.
        ''' </summary>
        Private GetChallengeQuestionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetChallengeQuestionXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountStatusXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPostageLabelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPostageLabelXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVersionXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VoideVSLabelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VoideVSLabelXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BuyPostageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BuyPostageXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculateDdpRateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculateDdpRateXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculatePostageRateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculatePostageRateXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetExtraServiceRatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetExtraServiceRatesXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPicNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPicNumberXmlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAccountFeatureOptInOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetAccountFeatureOptInXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePaymentInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePaymentInformationXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangePassPhraseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangePassPhraseXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculatePostageRatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculatePostageRatesXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CloseAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CloseAccountXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateDhlgmManifestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateDhlgmManifestXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HandleDHLeCManifestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HandleDHLeCManifestXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StatusRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StatusRequestXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRetailAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRetailAccountsXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUserSignUpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUserSignUpXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionsListingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionsListingXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackagePickupChangeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackagePickupChangeXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackagePickupAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackagePickupAvailabilityXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackagePickupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackagePickupXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackagePickupCancelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackagePickupCancelXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPostageRateTableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPostageRateTableXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSCANOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSCANXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the credential setting came from a caller rather than from the
        ''' constructor's local-file check, and the Url setter reads it to decide whether it may
        ''' reset credentials. It is false only when the constructor enabled credentials itself and
        ''' nobody has assigned UseDefaultCredentials since.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint is read from the settings entry once, here, so an instance already
            ' built keeps its address until Url is assigned.
            Me.Url = Global.priteNex.My.MySettings.Default.priteNex_endicials_EwsLabelService
            ' The assignment on the next line goes through the shadowing property, whose setter
            ' sets the flag true. The flag must therefore be reset to false after it, marking the
            ' choice as automatic rather than the caller's.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint credentials stay at the base default and the flag is
                ' true, so later Url changes never touch credentials on this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows only hides the base member, so code holding this object through a
        ''' SoapHttpClientProtocol or wider base-type reference reaches the base Url directly and
        ''' skips the credential reset below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: an instance built against a local-file URL had credentials switched on
                ' automatically, and assigning an http address now turns them off before the new
                ' URL is stored. If the caller had set UseDefaultCredentials, or the old URL was
                ' not local, or the new one is local too, credentials are left as they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writing through MyBase leaves the flag false, so this reset is not taken for
                    ' a caller's explicit choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The old URL must still be in place when the test above runs, which is why the
                ' store comes last.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the value already held, marks the setting as explicit and
        ''' permanently disables the automatic reset in the Url setter. Like Url, it is bypassed
        ''' when set through a base-type reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Events come in pairs mirroring the callback fields, a plain and an XML variant per
        ''' operation, each with its own handler delegate type.
        ''' </summary>
        Public Event GetChallengeQuestionCompleted As GetChallengeQuestionCompletedEventHandler
        
        Public Event GetChallengeQuestionXMLCompleted As GetChallengeQuestionXMLCompletedEventHandler
        
        Public Event GetAccountStatusCompleted As GetAccountStatusCompletedEventHandler
        
        Public Event GetAccountStatusXMLCompleted As GetAccountStatusXMLCompletedEventHandler
        
        Public Event GetPostageLabelCompleted As GetPostageLabelCompletedEventHandler
        
        Public Event GetPostageLabelXMLCompleted As GetPostageLabelXMLCompletedEventHandler
        
    End Class
    
End Namespace
