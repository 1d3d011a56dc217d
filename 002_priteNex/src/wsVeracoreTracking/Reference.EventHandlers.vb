Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeracoreTracking
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub AuthenticateUserCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateUserCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetInterceptedPackagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetInterceptedPackagesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetShippingInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetShippingInformationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub UpdateTrackingInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTrackingInformationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub RetrieveServerUTCTimeCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveServerUTCTimeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub UpdateFeatureUsageCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFeatureUsageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetShippingInfoByPackageIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetShippingInfoByPackageIdCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub GetShippingInfoByPPUCompletedEventHandler(ByVal sender As Object, ByVal e As GetShippingInfoByPPUCompletedEventArgs)
    
End Namespace
