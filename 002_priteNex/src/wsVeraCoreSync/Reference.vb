' Defines the XML shapes exchanged with a SOAP web service in one XML namespace: a credentials
' header, small result records for a feature-usage call, a server-time call and a tracking lookup,
' and two wide records for package tracking and package line details. Each property wraps one
' private field with no validation, so all behaviour comes from XmlSerializer. Element names come
' from property names, elements are written in declaration order, and Nullable properties marked
' IsNullable are written with xsi:nil when Nothing. TrackingInformationResult carries an array of
' ShortTrackingInformation. TrackingInformation and ShippingInformationDetails derive through
' PMObject from the abstract PersistentObject, whose XmlInclude lists let the serializer read and
' write those subtypes by xsi:type. No call order is imposed: the serializer or the caller fills
' an instance, and the values are read back as they were stored.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreSync
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://sma-promail/", IsNullable:=false)>  _
    Partial Public Class AuthenticationHeader
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' XmlSerializer reads and writes only the public properties, so this private field never
        ''' appears in the XML under its own name; the element is named Username after the property.
        ''' </summary>
        Private usernameField As String
        
        ''' <summary>
        ''' Held as a plain String and written into the header exactly as set; nothing here trims or
        ''' checks it, and Nothing leaves the Password element out of the header altogether.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' Collects the header element's attributes that match no declared member; it stays Nothing
        ''' when none arrive.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        ''' <summary>
        ''' The class derives from SoapHeader, so an ASMX client that sends it places these
        ''' properties as child elements of an AuthenticationHeader element inside the SOAP Header
        ''' rather than the Body.
        ''' </summary>
        Public Property Username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                ' The setter accepts anything: Nothing omits the element, while an empty string
                ' still writes an empty Username element, so the two reach the service
                ' differently.
                Me.usernameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written right after Username because XmlSerializer follows declaration order, so the
        ''' header always carries Username first and Password second.
        ''' </summary>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAnyAttribute makes the serializer put every unrecognised attribute of the header
        ''' element into this array on read and write each entry back as an attribute on write, so
        ''' extra attributes survive a round trip instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                ' Stores the caller's array reference as given, so later edits to that same array
                ' show up the next time the header is serialized.
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class ShippingSyncFeatureUsageResult
        
        ''' <summary>
        ''' A plain Boolean cannot be absent: if the response omits Successful, deserialization
        ''' leaves this at False, the same value an explicit false gives, so callers cannot tell the
        ''' two apart.
        ''' </summary>
        Private successfulField As Boolean
        
        ''' <summary>
        ''' Date has no empty state either; a response without this element leaves the default Date
        ''' value, DateTime.MinValue, rather than Nothing.
        ''' </summary>
        Private currentUTCTimeField As Date
        
        ''' <summary>
        ''' Travels as xs:boolean, written as lower-case true or false; on read the serializer also
        ''' accepts 1 and 0.
        ''' </summary>
        Public Property Successful() As Boolean
            Get
                Return Me.successfulField
            End Get
            Set
                Me.successfulField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Travels as xs:dateTime, and the value's Kind decides how it is written: a Utc value gets
        ''' a trailing Z, a Local one gets the machine's offset and an Unspecified one gets no zone.
        ''' Nothing here forces the Kind to Utc despite the name.
        ''' </summary>
        Public Property CurrentUTCTime() As Date
            Get
                Return Me.currentUTCTimeField
            End Get
            Set
                Me.currentUTCTimeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class ShippingSyncFeatureUsageDetails
        
        ''' <summary>
        ''' One name and detail pair of free text. Neither string is checked, and two instances with
        ''' the same FeatureName stay separate objects with nothing merging them.
        ''' </summary>
        Private featureNameField As String
        
        Private featureDetailField As String
        
        ''' <summary>
        ''' The element name FeatureName comes straight from the property name, as it does for every
        ''' property in these types, so renaming a property changes the XML element and the service
        ''' would no longer match it.
        ''' </summary>
        Public Property FeatureName() As String
            Get
                Return Me.featureNameField
            End Get
            Set
                Me.featureNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized after FeatureName in declaration order; Nothing omits the element.
        ''' </summary>
        Public Property FeatureDetail() As String
            Get
                Return Me.featureDetailField
            End Get
            Set
                Me.featureDetailField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class RetrieveServerUTCTimeResult
        
        ''' <summary>
        ''' Holds three values the service reports side by side; nothing here checks that
        ''' UTCDateTime, ServerDateTime and ServerUTCOffsetMinutes agree with one another, so any
        ''' reconciliation is left to the caller.
        ''' </summary>
        Private uTCDateTimeField As Date
        
        Private serverDateTimeField As Date
        
        ''' <summary>
        ''' A Double, so fractional minutes are representable; a missing element reads as 0, which
        ''' is indistinguishable from a genuine zero offset.
        ''' </summary>
        Private serverUTCOffsetMinutesField As Double
        
        ''' <summary>
        ''' A value that was never set stays DateTime.MinValue and is still written, because a
        ''' non-Nullable Date element is not skipped here.
        ''' </summary>
        Public Property UTCDateTime() As Date
            Get
                Return Me.uTCDateTimeField
            End Get
            Set
                Me.uTCDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both this and UTCDateTime are plain Date values with nothing binding them, so swapping
        ''' one for the other compiles and serializes without any complaint.
        ''' </summary>
        Public Property ServerDateTime() As Date
            Get
                Return Me.serverDateTimeField
            End Get
            Set
                Me.serverDateTimeField = value
            End Set
        End Property
        
        Public Property ServerUTCOffsetMinutes() As Double
            Get
                Return Me.serverUTCOffsetMinutesField
            End Get
            Set
                Me.serverUTCOffsetMinutesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class ShortTrackingInformation
        
        ''' <summary>
        ''' A compact tracking row with two optional integer keys and one package identifier string;
        ''' Nullable(Of Integer) lets a row report an unknown key, distinct from a key of 0.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        Private fKeyField As System.Nullable(Of Integer)
        
        Private shippedPackageIdentifierField As String
        
        ''' <summary>
        ''' IsNullable true makes Nothing go out as an empty SeqID element carrying xsi:nil="true"
        ''' instead of being dropped, and an xsi:nil element reads back as Nothing; a value such as
        ''' 42 is written as 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Spelled FKey here but Fkey on TrackingInformation. XML element names are case sensitive,
        ''' so the two types use different element names on the wire, and changing either casing
        ''' changes what the service sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FKey() As System.Nullable(Of Integer)
            Get
                Return Me.fKeyField
            End Get
            Set
                Me.fKeyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the two keys this string has no IsNullable, so Nothing omits the element entirely
        ''' instead of writing xsi:nil.
        ''' </summary>
        Public Property ShippedPackageIdentifier() As String
            Get
                Return Me.shippedPackageIdentifierField
            End Get
            Set
                Me.shippedPackageIdentifierField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class TrackingInformationResult
        
        ''' <summary>
        ''' Nothing and an empty array differ on the wire: Nothing writes no TrackingInformation
        ''' element, while an empty array writes an empty wrapper. On read a missing wrapper leaves
        ''' Nothing, so callers must test for Nothing before looping.
        ''' </summary>
        Private trackingInformationField() As ShortTrackingInformation
        
        ''' <summary>
        ''' With no XmlArrayItem override, each entry is written as a ShortTrackingInformation child
        ''' inside the TrackingInformation wrapper element, the child name taken from the item
        ''' type's name.
        ''' </summary>
        Public Property TrackingInformation() As ShortTrackingInformation()
            Get
                Return Me.trackingInformationField
            End Get
            Set
                Me.trackingInformationField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PMObject)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackingInformation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ShippingInformationDetails)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ShippingInformation))>  _
    Partial Public MustInherit Class PersistentObject
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackingInformation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ShippingInformationDetails)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ShippingInformation))>  _
    Partial Public Class PMObject
        Inherits PersistentObject
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class TrackingInformation
        Inherits PMObject
        
        ''' <summary>
        ''' A full tracking record deriving from PMObject, so it can appear with
        ''' xsi:type="TrackingInformation" wherever a PMObject or PersistentObject is expected. Only
        ''' SeqID, PostDate and Fkey are typed values; every other field, charges and ShipDate
        ''' included, is a String passed through unparsed.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        Private shippedPackageIdentifierField As String
        
        ''' <summary>
        ''' PostDate is a real date: element text that is not a valid xs:dateTime makes
        ''' deserialization throw, whereas a malformed string in any of the String fields below is
        ''' accepted as is.
        ''' </summary>
        Private postDateField As System.Nullable(Of Date)
        
        Private trackingIDField As String
        
        Private serviceTypeField As String
        
        Private packageTypeField As String
        
        ''' <summary>
        ''' Kept as free text; nothing here restricts it to any set of values, so code testing it
        ''' has to compare strings.
        ''' </summary>
        Private voidFlagField As String
        
        ''' <summary>
        ''' Text rather than a number: "12.5" stays the string "12.5", and comparing two weights as
        ''' strings orders "9" after "12", so numeric work needs an explicit parse first.
        ''' </summary>
        Private weightField As String
        
        Private initialsField As String
        
        Private shipDateField As String
        
        ''' <summary>
        ''' The Published fields and the matching Negative fields below form two parallel sets of
        ''' charge strings, each ending in a total. Nothing here recomputes TotalPublishedCharge or
        ''' TotalNegativeCharge from the parts, so a total and its parts can disagree.
        ''' </summary>
        Private publishedFreightField As String
        
        Private publishedAODField As String
        
        Private publishedCODField As String
        
        Private publishedSaturdayDeliveryChargeField As String
        
        Private publishedInsuranceChargeField As String
        
        Private publishedCallTagNumberField As String
        
        Private publishedCallTagChargeField As String
        
        Private publishedAdditionalChargeField As String
        
        Private publishedHazardousMaterialsChargeField As String
        
        Private publishedSurchargeField As String
        
        Private publishedDiscountField As String
        
        Private totalPublishedChargeField As String
        
        Private negativeFreightField As String
        
        Private negativeAODField As String
        
        Private negativeCODField As String
        
        Private negativeSaturdayDeliveryChargeField As String
        
        Private negativeInsuranceChargeField As String
        
        Private negativeCallTagNumberField As String
        
        Private negativeCallTagChargeField As String
        
        Private negativeAdditionalChargeField As String
        
        ''' <summary>
        ''' Singular Material here versus plural Materials in the published set; each spelling is
        ''' also the XML element name, so the two are not interchangeable.
        ''' </summary>
        Private negativeHazardousMaterialChargeField As String
        
        Private negativeSurchargeField As String
        
        Private negativeDiscountField As String
        
        Private totalNegativeChargeField As String
        
        ''' <summary>
        ''' A String here, while ShippingInformationDetails declares InsuranceValue as Nullable(Of
        ''' Decimal); the same element name carries different types in the two records, so values
        ''' cannot move between them without parsing.
        ''' </summary>
        Private insuranceValueField As String
        
        Private pickupNumberField As String
        
        Private shippingZoneField As String
        
        Private billOfLadingNumberField As String
        
        Private shippingNumberField As String
        
        Private sUPIDField As String
        
        Private hundredWeightFlagField As String
        
        Private shipmentIDField As String
        
        Private totalShipmentChargeField As String
        
        Private thirdPartyAccountNumberField As String
        
        Private fkeyField As System.Nullable(Of Integer)
        
        Private pronumField As String
        
        Private trailerNOField As String
        
        Private serialNOField As String
        
        Private masterBOLField As String
        
        Private packagePaymentInformationField As String
        
        ''' <summary>
        ''' Same nil handling as ShortTrackingInformation.SeqID: Nothing is written as an element
        ''' with xsi:nil="true".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
            End Set
        End Property
        
        Public Property ShippedPackageIdentifier() As String
            Get
                Return Me.shippedPackageIdentifierField
            End Get
            Set
                Me.shippedPackageIdentifierField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing writes xsi:nil; a set value is written as xs:dateTime with its zone chosen by
        ''' the value's Kind, as for the Date properties above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PostDate() As System.Nullable(Of Date)
            Get
                Return Me.postDateField
            End Get
            Set
                Me.postDateField = value
            End Set
        End Property
        
        Public Property TrackingID() As String
            Get
                Return Me.trackingIDField
            End Get
            Set
                Me.trackingIDField = value
            End Set
        End Property
        
        Public Property ServiceType() As String
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        Public Property PackageType() As String
            Get
                Return Me.packageTypeField
            End Get
            Set
                Me.packageTypeField = value
            End Set
        End Property
        
        Public Property VoidFlag() As String
            Get
                Return Me.voidFlagField
            End Get
            Set
                Me.voidFlagField = value
            End Set
        End Property
        
        Public Property Weight() As String
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        Public Property Initials() As String
            Get
                Return Me.initialsField
            End Get
            Set
                Me.initialsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Never parsed here, unlike PostDate, so an unexpected date format only surfaces when a
        ''' caller converts it.
        ''' </summary>
        Public Property ShipDate() As String
            Get
                Return Me.shipDateField
            End Get
            Set
                Me.shipDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Elements are written in declaration order, so the published charges always precede the
        ''' negative ones in outgoing XML, and moving a property changes that order.
        ''' </summary>
        Public Property PublishedFreight() As String
            Get
                Return Me.publishedFreightField
            End Get
            Set
                Me.publishedFreightField = value
            End Set
        End Property
        
        Public Property PublishedAOD() As String
            Get
                Return Me.publishedAODField
            End Get
            Set
                Me.publishedAODField = value
            End Set
        End Property
        
        Public Property PublishedCOD() As String
            Get
                Return Me.publishedCODField
            End Get
            Set
                Me.publishedCODField = value
            End Set
        End Property
        
        Public Property PublishedSaturdayDeliveryCharge() As String
            Get
                Return Me.publishedSaturdayDeliveryChargeField
            End Get
            Set
                Me.publishedSaturdayDeliveryChargeField = value
            End Set
        End Property
        
        Public Property PublishedInsuranceCharge() As String
            Get
                Return Me.publishedInsuranceChargeField
            End Get
            Set
                Me.publishedInsuranceChargeField = value
            End Set
        End Property
        
        Public Property PublishedCallTagNumber() As String
            Get
                Return Me.publishedCallTagNumberField
            End Get
            Set
                Me.publishedCallTagNumberField = value
            End Set
        End Property
        
        Public Property PublishedCallTagCharge() As String
            Get
                Return Me.publishedCallTagChargeField
            End Get
            Set
                Me.publishedCallTagChargeField = value
            End Set
        End Property
        
        Public Property PublishedAdditionalCharge() As String
            Get
                Return Me.publishedAdditionalChargeField
            End Get
            Set
                Me.publishedAdditionalChargeField = value
            End Set
        End Property
        
        Public Property PublishedHazardousMaterialsCharge() As String
            Get
                Return Me.publishedHazardousMaterialsChargeField
            End Get
            Set
                Me.publishedHazardousMaterialsChargeField = value
            End Set
        End Property
        
        Public Property PublishedSurcharge() As String
            Get
                Return Me.publishedSurchargeField
            End Get
            Set
                Me.publishedSurchargeField = value
            End Set
        End Property
        
        Public Property PublishedDiscount() As String
            Get
                Return Me.publishedDiscountField
            End Get
            Set
                Me.publishedDiscountField = value
            End Set
        End Property
        
        Public Property TotalPublishedCharge() As String
            Get
                Return Me.totalPublishedChargeField
            End Get
            Set
                Me.totalPublishedChargeField = value
            End Set
        End Property
        
        Public Property NegativeFreight() As String
            Get
                Return Me.negativeFreightField
            End Get
            Set
                Me.negativeFreightField = value
            End Set
        End Property
        
        Public Property NegativeAOD() As String
            Get
                Return Me.negativeAODField
            End Get
            Set
                Me.negativeAODField = value
            End Set
        End Property
        
        Public Property NegativeCOD() As String
            Get
                Return Me.negativeCODField
            End Get
            Set
                Me.negativeCODField = value
            End Set
        End Property
        
        Public Property NegativeSaturdayDeliveryCharge() As String
            Get
                Return Me.negativeSaturdayDeliveryChargeField
            End Get
            Set
                Me.negativeSaturdayDeliveryChargeField = value
            End Set
        End Property
        
        Public Property NegativeInsuranceCharge() As String
            Get
                Return Me.negativeInsuranceChargeField
            End Get
            Set
                Me.negativeInsuranceChargeField = value
            End Set
        End Property
        
        Public Property NegativeCallTagNumber() As String
            Get
                Return Me.negativeCallTagNumberField
            End Get
            Set
                Me.negativeCallTagNumberField = value
            End Set
        End Property
        
        Public Property NegativeCallTagCharge() As String
            Get
                Return Me.negativeCallTagChargeField
            End Get
            Set
                Me.negativeCallTagChargeField = value
            End Set
        End Property
        
        Public Property NegativeAdditionalCharge() As String
            Get
                Return Me.negativeAdditionalChargeField
            End Get
            Set
                Me.negativeAdditionalChargeField = value
            End Set
        End Property
        
        Public Property NegativeHazardousMaterialCharge() As String
            Get
                Return Me.negativeHazardousMaterialChargeField
            End Get
            Set
                Me.negativeHazardousMaterialChargeField = value
            End Set
        End Property
        
        Public Property NegativeSurcharge() As String
            Get
                Return Me.negativeSurchargeField
            End Get
            Set
                Me.negativeSurchargeField = value
            End Set
        End Property
        
        Public Property NegativeDiscount() As String
            Get
                Return Me.negativeDiscountField
            End Get
            Set
                Me.negativeDiscountField = value
            End Set
        End Property
        
        Public Property TotalNegativeCharge() As String
            Get
                Return Me.totalNegativeChargeField
            End Get
            Set
                Me.totalNegativeChargeField = value
            End Set
        End Property
        
        Public Property InsuranceValue() As String
            Get
                Return Me.insuranceValueField
            End Get
            Set
                Me.insuranceValueField = value
            End Set
        End Property
        
        Public Property PickupNumber() As String
            Get
                Return Me.pickupNumberField
            End Get
            Set
                Me.pickupNumberField = value
            End Set
        End Property
        
        Public Property ShippingZone() As String
            Get
                Return Me.shippingZoneField
            End Get
            Set
                Me.shippingZoneField = value
            End Set
        End Property
        
        Public Property BillOfLadingNumber() As String
            Get
                Return Me.billOfLadingNumberField
            End Get
            Set
                Me.billOfLadingNumberField = value
            End Set
        End Property
        
        Public Property ShippingNumber() As String
            Get
                Return Me.shippingNumberField
            End Get
            Set
                Me.shippingNumberField = value
            End Set
        End Property
        
        Public Property SUPID() As String
            Get
                Return Me.sUPIDField
            End Get
            Set
                Me.sUPIDField = value
            End Set
        End Property
        
        Public Property HundredWeightFlag() As String
            Get
                Return Me.hundredWeightFlagField
            End Get
            Set
                Me.hundredWeightFlagField = value
            End Set
        End Property
        
        Public Property ShipmentID() As String
            Get
                Return Me.shipmentIDField
            End Get
            Set
                Me.shipmentIDField = value
            End Set
        End Property
        
        Public Property TotalShipmentCharge() As String
            Get
                Return Me.totalShipmentChargeField
            End Get
            Set
                Me.totalShipmentChargeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text, so leading zeros survive: "00123" stays "00123", where an Integer would
        ''' hold 123.
        ''' </summary>
        Public Property ThirdPartyAccountNumber() As String
            Get
                Return Me.thirdPartyAccountNumberField
            End Get
            Set
                Me.thirdPartyAccountNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable with IsNullable, so it is written with xsi:nil when Nothing; its element name
        ''' is Fkey, not the FKey of ShortTrackingInformation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Fkey() As System.Nullable(Of Integer)
            Get
                Return Me.fkeyField
            End Get
            Set
                Me.fkeyField = value
            End Set
        End Property
        
        Public Property Pronum() As String
            Get
                Return Me.pronumField
            End Get
            Set
                Me.pronumField = value
            End Set
        End Property
        
        Public Property TrailerNO() As String
            Get
                Return Me.trailerNOField
            End Get
            Set
                Me.trailerNOField = value
            End Set
        End Property
        
        Public Property SerialNO() As String
            Get
                Return Me.serialNOField
            End Get
            Set
                Me.serialNOField = value
            End Set
        End Property
        
        Public Property MasterBOL() As String
            Get
                Return Me.masterBOLField
            End Get
            Set
                Me.masterBOLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared last, so it is the last element written for a TrackingInformation; a property
        ''' added after it would be written later still.
        ''' </summary>
        Public Property PackagePaymentInformation() As String
            Get
                Return Me.packagePaymentInformationField
            End Get
            Set
                Me.packagePaymentInformationField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class ShippingInformationDetails
        Inherits PMObject
        
        ''' <summary>
        ''' Line-level package details deriving from PMObject. Unlike TrackingInformation, most
        ''' numeric fields here are typed Nullable values, so the serializer parses them and
        ''' malformed numbers fail deserialization, while Nothing means the element was absent or
        ''' nil.
        ''' </summary>
        Private packageIDField As String
        
        Private pickSlipIDField As System.Nullable(Of Integer)
        
        Private productIDField As String
        
        Private descriptionField As String
        
        Private revisionField As String
        
        ''' <summary>
        ''' Decimal keeps base-ten amounts exactly, so 0.10 stays 0.10 instead of becoming the
        ''' nearest binary fraction a Double would hold.
        ''' </summary>
        Private customsValueField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' A Double here, while TrackingInformation keeps Weight as text; moving a value between
        ''' the two needs an explicit parse or format.
        ''' </summary>
        Private defaultWeightField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Nothing means no quantity was sent, which is distinct from a quantity of 0; code summing
        ''' quantities has to decide how to treat Nothing.
        ''' </summary>
        Private quantityField As System.Nullable(Of Integer)
        
        Private countryOfOriginField As String
        
        Private tariffCodeField As String
        
        Private unitOfMeasureField As String
        
        Private commodityDescriptionField As String
        
        Private insuranceValueField As System.Nullable(Of Decimal)
        
        Private nMFCNumberField As String
        
        Private freightClassField As String
        
        Private weightTypeField As String
        
        ''' <summary>
        ''' Height, Width and Length are Single, which holds about seven significant decimal digits,
        ''' so a dimension given with more digits than that is rounded when stored.
        ''' </summary>
        Private heightField As System.Nullable(Of Single)
        
        Private widthField As System.Nullable(Of Single)
        
        Private lengthField As System.Nullable(Of Single)
        
        Private sKUNumberSeqIDField As System.Nullable(Of Integer)
        
        Private sKUHeaderSeqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' PackDate and VersionExpirationDate are parsed dates, but VersionDate between them is a
        ''' String, so only the first two reject bad date text on read.
        ''' </summary>
        Private packDateField As System.Nullable(Of Date)
        
        Private bOLReferenceField As String
        
        Private versionDateField As String
        
        Private versionExpirationDateField As System.Nullable(Of Date)
        
        Public Property PackageID() As String
            Get
                Return Me.packageIDField
            End Get
            Set
                Me.packageIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every Nullable property in this class carries IsNullable true, so each one writes
        ''' xsi:nil for Nothing, while every String property here simply disappears from the XML
        ''' when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PickSlipID() As System.Nullable(Of Integer)
            Get
                Return Me.pickSlipIDField
            End Get
            Set
                Me.pickSlipIDField = value
            End Set
        End Property
        
        Public Property ProductID() As String
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Revision() As String
            Get
                Return Me.revisionField
            End Get
            Set
                Me.revisionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomsValue() As System.Nullable(Of Decimal)
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DefaultWeight() As System.Nullable(Of Double)
            Get
                Return Me.defaultWeightField
            End Get
            Set
                Me.defaultWeightField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Quantity() As System.Nullable(Of Integer)
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property CountryOfOrigin() As String
            Get
                Return Me.countryOfOriginField
            End Get
            Set
                Me.countryOfOriginField = value
            End Set
        End Property
        
        Public Property TariffCode() As String
            Get
                Return Me.tariffCodeField
            End Get
            Set
                Me.tariffCodeField = value
            End Set
        End Property
        
        Public Property UnitOfMeasure() As String
            Get
                Return Me.unitOfMeasureField
            End Get
            Set
                Me.unitOfMeasureField = value
            End Set
        End Property
        
        Public Property CommodityDescription() As String
            Get
                Return Me.commodityDescriptionField
            End Get
            Set
                Me.commodityDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as Nullable(Of Decimal), so non-numeric text in this element makes deserialization
        ''' of the whole object fail rather than leaving just this value empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InsuranceValue() As System.Nullable(Of Decimal)
            Get
                Return Me.insuranceValueField
            End Get
            Set
                Me.insuranceValueField = value
            End Set
        End Property
        
        Public Property NMFCNumber() As String
            Get
                Return Me.nMFCNumberField
            End Get
            Set
                Me.nMFCNumberField = value
            End Set
        End Property
        
        Public Property FreightClass() As String
            Get
                Return Me.freightClassField
            End Get
            Set
                Me.freightClassField = value
            End Set
        End Property
        
        Public Property WeightType() As String
            Get
                Return Me.weightTypeField
            End Get
            Set
                Me.weightTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Height() As System.Nullable(Of Single)
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Width() As System.Nullable(Of Single)
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Length() As System.Nullable(Of Single)
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SKUNumberSeqID() As System.Nullable(Of Integer)
            Get
                Return Me.sKUNumberSeqIDField
            End Get
            Set
                Me.sKUNumberSeqIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SKUHeaderSeqID() As System.Nullable(Of Integer)
            Get
                Return Me.sKUHeaderSeqIDField
            End Get
            Set
                Me.sKUHeaderSeqIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackDate() As System.Nullable(Of Date)
            Get
                Return Me.packDateField
            End Get
            Set
                Me.packDateField = value
            End Set
        End Property
        
        Public Property BOLReference() As String
            Get
                Return Me.bOLReferenceField
            End Get
            Set
                Me.bOLReferenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text, not Date: comparing it with VersionExpirationDate needs an explicit parse, and
        ''' comparing dates as strings works only if their format sorts correctly.
        ''' </summary>
        Public Property VersionDate() As String
            Get
                Return Me.versionDateField
            End Get
            Set
                Me.versionDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared last, so its element closes the record; Nothing writes an xsi:nil element
        ''' rather than leaving it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VersionExpirationDate() As System.Nullable(Of Date)
            Get
                Return Me.versionExpirationDateField
            End Get
            Set
                Me.versionExpirationDateField = value
            End Set
        End Property
    End Class
    
End Namespace
