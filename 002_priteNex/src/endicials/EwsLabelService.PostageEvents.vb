' Declares twenty-two public completion events on one part of a partial SOAP client class built on
' SoapHttpClientProtocol, as eleven pairs. Each pair holds an operation's plain event and its
' XML-suffixed counterpart. Each event's delegate type is its own name plus EventHandler, and
' handlers must match that signature. Option Strict Off lets this part use late binding and
' implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Description
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace endicials
    
    Partial Public Class EwsLabelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This event and GetVersionXMLCompleted are separate events, so a handler attached to one
        ''' is not run when the other is raised.
        ''' </summary>
        Public Event GetVersionCompleted As GetVersionCompletedEventHandler
        
        Public Event GetVersionXMLCompleted As GetVersionXMLCompletedEventHandler
        
        Public Event VoideVSLabelCompleted As VoideVSLabelCompletedEventHandler
        
        Public Event VoideVSLabelXMLCompleted As VoideVSLabelXMLCompletedEventHandler
        
        Public Event BuyPostageCompleted As BuyPostageCompletedEventHandler
        
        Public Event BuyPostageXMLCompleted As BuyPostageXMLCompletedEventHandler
        
        Public Event CalculateDdpRateCompleted As CalculateDdpRateCompletedEventHandler
        
        Public Event CalculateDdpRateXMLCompleted As CalculateDdpRateXMLCompletedEventHandler
        
        Public Event CalculatePostageRateCompleted As CalculatePostageRateCompletedEventHandler
        
        Public Event CalculatePostageRateXMLCompleted As CalculatePostageRateXMLCompletedEventHandler
        
        Public Event GetExtraServiceRatesCompleted As GetExtraServiceRatesCompletedEventHandler
        
        Public Event GetExtraServiceRatesXMLCompleted As GetExtraServiceRatesXMLCompletedEventHandler
        
        Public Event GetPicNumberCompleted As GetPicNumberCompletedEventHandler
        
        ''' <summary>
        ''' This event is spelled with Xml rather than XML, so reflection lookups by name, which are
        ''' case-sensitive by default, must use this casing.
        ''' </summary>
        Public Event GetPicNumberXmlCompleted As GetPicNumberXmlCompletedEventHandler
        
        Public Event SetAccountFeatureOptInCompleted As SetAccountFeatureOptInCompletedEventHandler
        
        Public Event SetAccountFeatureOptInXMLCompleted As SetAccountFeatureOptInXMLCompletedEventHandler
        
        Public Event UpdatePaymentInformationCompleted As UpdatePaymentInformationCompletedEventHandler
        
        Public Event UpdatePaymentInformationXMLCompleted As UpdatePaymentInformationXMLCompletedEventHandler
        
        Public Event ChangePassPhraseCompleted As ChangePassPhraseCompletedEventHandler
        
        Public Event ChangePassPhraseXMLCompleted As ChangePassPhraseXMLCompletedEventHandler
        
        ''' <summary>
        ''' CalculatePostageRates, ending in Rates, is a different operation from
        ''' CalculatePostageRate, with its own pair of events and handler types.
        ''' </summary>
        Public Event CalculatePostageRatesCompleted As CalculatePostageRatesCompletedEventHandler
        
        Public Event CalculatePostageRatesXMLCompleted As CalculatePostageRatesXMLCompletedEventHandler
        
    End Class
    
End Namespace
