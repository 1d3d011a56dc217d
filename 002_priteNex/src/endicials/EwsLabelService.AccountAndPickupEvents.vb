' Declares the completion events that callers of this SOAP client can subscribe to for account,
' manifest, status, transaction and package pickup operations. Most operations have a pair of
' events: one for the plain call and one with an XML suffix, each typed by its own delegate. As a
' partial class, these declarations merge with the class's other members into one type at compile
' time. Handlers attach with AddHandler or through a WithEvents field, and raising an event that
' has no handlers does nothing.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace endicials
    
    Partial Public Class EwsLabelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The delegate type fixes the event's signature, so a handler must match that delegate's
        ''' parameters.
        ''' </summary>
        Public Event CloseAccountCompleted As CloseAccountCompletedEventHandler
        
        ''' <summary>
        ''' This is a separate event from CloseAccountCompleted, so handlers attached to one are
        ''' never invoked when the other is raised.
        ''' </summary>
        Public Event CloseAccountXMLCompleted As CloseAccountXMLCompletedEventHandler
        
        Public Event CreateDhlgmManifestCompleted As CreateDhlgmManifestCompletedEventHandler
        
        Public Event CreateDhlgmManifestXMLCompleted As CreateDhlgmManifestXMLCompletedEventHandler
        
        Public Event HandleDHLeCManifestCompleted As HandleDHLeCManifestCompletedEventHandler
        
        Public Event HandleDHLeCManifestXMLCompleted As HandleDHLeCManifestXMLCompletedEventHandler
        
        Public Event StatusRequestCompleted As StatusRequestCompletedEventHandler
        
        Public Event StatusRequestXMLCompleted As StatusRequestXMLCompletedEventHandler
        
        Public Event GetRetailAccountsCompleted As GetRetailAccountsCompletedEventHandler
        
        Public Event GetRetailAccountsXMLCompleted As GetRetailAccountsXMLCompletedEventHandler
        
        Public Event GetUserSignUpCompleted As GetUserSignUpCompletedEventHandler
        
        Public Event GetUserSignUpXMLCompleted As GetUserSignUpXMLCompletedEventHandler
        
        Public Event GetTransactionsListingCompleted As GetTransactionsListingCompletedEventHandler
        
        Public Event GetTransactionsListingXMLCompleted As GetTransactionsListingXMLCompletedEventHandler
        
        Public Event GetPackagePickupChangeCompleted As GetPackagePickupChangeCompletedEventHandler
        
        Public Event GetPackagePickupChangeXMLCompleted As GetPackagePickupChangeXMLCompletedEventHandler
        
        Public Event GetPackagePickupAvailabilityCompleted As GetPackagePickupAvailabilityCompletedEventHandler
        
        Public Event GetPackagePickupAvailabilityXMLCompleted As GetPackagePickupAvailabilityXMLCompletedEventHandler
        
        Public Event GetPackagePickupCompleted As GetPackagePickupCompletedEventHandler
        
        Public Event GetPackagePickupXMLCompleted As GetPackagePickupXMLCompletedEventHandler
        
        ''' <summary>
        ''' Unlike the events above, this one has no XML-suffixed counterpart declared here.
        ''' </summary>
        Public Event GetPackagePickupCancelCompleted As GetPackagePickupCancelCompletedEventHandler
        
    End Class
    
End Namespace
