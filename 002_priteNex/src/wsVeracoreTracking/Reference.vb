' Defines the data shapes that a SOAP web-service client exchanges with a shipping and tracking
' service. These are a credentials header, small result wrappers for feature-usage and server-time
' calls, and the tracking and package-detail records. Each class is a plain holder of private
' fields behind get/set properties with no logic, so XmlSerializer alone decides how each value
' maps to XML, all within one shared XML namespace. PersistentObject and PMObject form an abstract
' base chain whose XmlInclude lists let the serializer recognise derived records such as
' TrackingInformation and ShippingInformationDetails by their xsi:type. Property and class names
' double as XML element and type names, so renaming one changes what is read and written on the
' wire. Option Strict and Option Explicit are on, so any conversion a caller makes between these
' String, Nullable and Date members must be written out explicitly.
Option Strict On
Option Explicit On


Namespace wsVeracoreTracking
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://sma-promail/", IsNullable:=false)>  _
    Partial Public Class AuthenticationHeader
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Backing store for Username. Because the class inherits SoapHeader and its XmlRoot sets
        ''' IsNullable to False, the header is written as a real element, never as an xsi:nil
        ''' placeholder, whenever an instance is sent as a header.
        ''' </summary>
        Private usernameField As String
        
        ''' <summary>
        ''' Backing store for Password; the property hands the string in and out unchanged, and the
        ''' serializer writes it as ordinary element text alongside Username.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' Filled by XmlSerializer with every attribute on the header element that matches no
        ''' declared member, because of XmlAnyAttribute on AnyAttr; on serialization the array is
        ''' written back as attributes, so a header read and then resent keeps them.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        '''<remarks/>
        Public Property Username() As String
            Get
                ' Returns exactly what was last assigned; Nothing until set, and a Nothing value
                ' makes the serializer omit the Username element altogether rather than write an
                ' empty one.
                Return Me.usernameField
            End Get
            Set
                ' No trimming or validation happens here, so an empty string is sent as an empty
                ' element while Nothing is not sent at all; the two reach the service differently.
                Me.usernameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                ' Returns the stored string as is; like Username, Nothing here means no Password
                ' element is written into the header.
                Return Me.passwordField
            End Get
            Set
                ' Stores the reference without copying or encoding; whatever text is assigned is
                ' what the serializer emits.
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                ' Returns the array reference itself, so modifying its elements changes what the
                ' next serialization of this header writes.
                Return Me.anyAttrField
            End Get
            Set
                ' Assigning Nothing drops all extra attributes from the next serialized header;
                ' assigning an array adds each XmlAttribute in it to the element.
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class ShippingSyncFeatureUsageResult
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so if the response lacks this element the field keeps its
        ''' default of False; a False value therefore does not by itself tell a reported failure
        ''' apart from a missing element.
        ''' </summary>
        Private successfulField As Boolean
        
        ''' <summary>
        ''' Non-nullable Date: if the element is absent it stays at Date.MinValue. This class
        ''' performs no time-zone conversion; the value is whatever the serializer parsed from the
        ''' response text.
        ''' </summary>
        Private currentUTCTimeField As Date
        
        '''<remarks/>
        Public Property Successful() As Boolean
            Get
                ' Plain read of the flag; no call is made and nothing is cached, so reading it
                ' repeatedly always gives the deserialized value or the last assigned one.
                Return Me.successfulField
            End Get
            Set
                ' Setting this only changes the local object; it has no effect on the service
                ' unless the object is serialized again.
                Me.successfulField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrentUTCTime() As Date
            Get
                ' Callers comparing this with local clocks should check the Kind of the returned
                ' Date, since nothing here normalizes it.
                Return Me.currentUTCTimeField
            End Get
            Set
                ' Stores the Date as given, including its Kind; the serializer writes it back in
                ' XML dateTime form.
                Me.currentUTCTimeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class ShippingSyncFeatureUsageDetails
        
        ''' <summary>
        ''' Free-text name paired with FeatureDetail; both are strings with no length or format
        ''' check, and Nothing makes the serializer omit the element.
        ''' </summary>
        Private featureNameField As String
        
        ''' <summary>
        ''' Detail text for the feature named in FeatureName; the class keeps no link between the
        ''' two besides living on the same object.
        ''' </summary>
        Private featureDetailField As String
        
        '''<remarks/>
        Public Property FeatureName() As String
            Get
                ' Returns Nothing when the element was absent or never set, so callers should test
                ' before calling string methods on it.
                Return Me.featureNameField
            End Get
            Set
                ' Stores the reference only; an empty string is still serialized as an empty
                ' element, unlike Nothing.
                Me.featureNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FeatureDetail() As String
            Get
                ' Returns the detail text unchanged; no parsing into structured data takes place
                ' here.
                Return Me.featureDetailField
            End Get
            Set
                ' Assignment replaces the previous text outright; there is no appending or
                ' merging.
                Me.featureDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class RetrieveServerUTCTimeResult
        
        ''' <summary>
        ''' The three server time members are stored independently; nothing in this class computes
        ''' one from another or checks that they agree, so a caller relying on a relationship
        ''' between them must verify it itself.
        ''' </summary>
        Private uTCDateTimeField As Date
        
        ''' <summary>
        ''' Like UTCDateTime, this Date is not nullable and defaults to Date.MinValue when the
        ''' element is missing from the response.
        ''' </summary>
        Private serverDateTimeField As Date
        
        ''' <summary>
        ''' Held as a Double, so fractional minutes survive: a value of 330 means 5 hours 30
        ''' minutes, and negative values are kept as given. A missing element leaves it at 0, which
        ''' cannot be told apart from a real zero offset.
        ''' </summary>
        Private serverUTCOffsetMinutesField As Double
        
        '''<remarks/>
        Public Property UTCDateTime() As Date
            Get
                ' Returns the stored Date without adjusting it by ServerUTCOffsetMinutes.
                Return Me.uTCDateTimeField
            End Get
            Set
                ' Setting this does not update ServerDateTime or the offset; all three are
                ' assigned separately.
                Me.uTCDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServerDateTime() As Date
            Get
                ' Plain read of the stored value; nothing here applies the offset or converts
                ' between time zones.
                Return Me.serverDateTimeField
            End Get
            Set
                ' Stores the Date unchanged; any adjustment by the offset is the caller's job.
                Me.serverDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServerUTCOffsetMinutes() As Double
            Get
                ' Converting to a TimeSpan with TimeSpan.FromMinutes keeps the fraction, for
                ' example 330.0 gives 05:30:00.
                Return Me.serverUTCOffsetMinutesField
            End Get
            Set
                ' No range check: any Double, including NaN or values beyond a real time-zone
                ' offset, is accepted and serialized.
                Me.serverUTCOffsetMinutesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class ShortTrackingInformation
        
        ''' <summary>
        ''' Marked IsNullable on its property, so Nothing is written as an element carrying
        ''' xsi:nil="true" instead of being left out, and a nil element reads back as Nothing.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The property is spelled FKey here but Fkey on TrackingInformation; XML element names
        ''' follow property names and are case-sensitive, so the two classes read and write
        ''' differently named elements.
        ''' </summary>
        Private fKeyField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The same property name appears on TrackingInformation, so both types map to an element
        ''' of the same name; here it is the only non-numeric member.
        ''' </summary>
        Private shippedPackageIdentifierField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                ' Read HasValue before Value: Value throws InvalidOperationException when the
                ' element was nil or absent.
                Return Me.seqIDField
            End Get
            Set
                ' Assigning Nothing is valid and leads to a nil element on the next serialization.
                Me.seqIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FKey() As System.Nullable(Of Integer)
            Get
                ' Same HasValue rule as SeqID; GetValueOrDefault returns 0 when empty, which is
                ' indistinguishable from a real zero key.
                Return Me.fKeyField
            End Get
            Set
                ' Stores the nullable as given; there is no check that it refers to anything.
                Me.fKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippedPackageIdentifier() As String
            Get
                ' Returns Nothing when the element is missing; since this property carries no
                ' IsNullable setting, Nothing is omitted rather than written as nil.
                Return Me.shippedPackageIdentifierField
            End Get
            Set
                ' Stored as text, so leading zeros or letters in the identifier are preserved
                ' exactly.
                Me.shippedPackageIdentifierField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class TrackingInformationResult
        
        ''' <summary>
        ''' Each element is a ShortTrackingInformation, carrying only SeqID, FKey and
        ''' ShippedPackageIdentifier, not the full TrackingInformation record. The field may be
        ''' Nothing when the response has no wrapper element, so test it before looping.
        ''' </summary>
        Private trackingInformationField() As ShortTrackingInformation
        
        '''<remarks/>
        Public Property TrackingInformation() As ShortTrackingInformation()
            Get
                ' Returns the array reference itself, not a copy, so changes to its items are
                ' visible to every holder of this result.
                Return Me.trackingInformationField
            End Get
            Set
                ' Stores the caller's array without copying; later edits to that array show
                ' through this property.
                Me.trackingInformationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PMObject)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackingInformation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ShippingInformationDetails)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ShippingInformation)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public MustInherit Class PersistentObject
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackingInformation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ShippingInformationDetails)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ShippingInformation)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class PMObject
        Inherits PersistentObject
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class TrackingInformation
        Inherits PMObject
        
        ''' <summary>
        ''' TrackingInformation inherits PMObject and, through it, PersistentObject, whose
        ''' XmlInclude lists let the serializer accept it where a base type is declared when the XML
        ''' names it by xsi:type. SeqID uses the nil-on-Nothing rule of its IsNullable property.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Same element name as on ShortTrackingInformation, held as text so its exact characters
        ''' are preserved.
        ''' </summary>
        Private shippedPackageIdentifierField As String
        
        ''' <summary>
        ''' One of the few typed dates in this class: Nothing reads and writes as xsi:nil, whereas
        ''' ShipDate below is plain text.
        ''' </summary>
        Private postDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Stored as text; no format or check-digit validation is done here.
        ''' </summary>
        Private trackingIDField As String
        
        Private serviceTypeField As String
        
        Private packageTypeField As String
        
        ''' <summary>
        ''' Kept as text rather than Boolean, so the service's exact spelling passes through
        ''' unchanged; comparisons must match that spelling and case.
        ''' </summary>
        Private voidFlagField As String
        
        ''' <summary>
        ''' Weight is text; parse it with an explicit culture. Under a culture that uses a comma as
        ''' decimal separator, Double.Parse of "2.5" treats the dot as a group separator and yields
        ''' 25, so CultureInfo.InvariantCulture avoids that.
        ''' </summary>
        Private weightField As String
        
        Private initialsField As String
        
        ''' <summary>
        ''' Unlike PostDate this is a String, so no date parsing happens on read and any text,
        ''' including an empty string, is accepted.
        ''' </summary>
        Private shipDateField As String
        
        ''' <summary>
        ''' The Published fields from here through TotalPublishedCharge all hold amounts as text;
        ''' the class never adds them, so TotalPublishedCharge is whatever the service sent, not a
        ''' computed sum.
        ''' </summary>
        Private publishedFreightField As String
        
        Private publishedAODField As String
        
        Private publishedCODField As String
        
        Private publishedSaturdayDeliveryChargeField As String
        
        Private publishedInsuranceChargeField As String
        
        ''' <summary>
        ''' Stored as text like the charge fields around it and serialized in the same position
        ''' among them.
        ''' </summary>
        Private publishedCallTagNumberField As String
        
        Private publishedCallTagChargeField As String
        
        Private publishedAdditionalChargeField As String
        
        Private publishedHazardousMaterialsChargeField As String
        
        Private publishedSurchargeField As String
        
        Private publishedDiscountField As String
        
        ''' <summary>
        ''' Not derived from the fields above it; keeping it consistent with them is up to whoever
        ''' sets them.
        ''' </summary>
        Private totalPublishedChargeField As String
        
        ''' <summary>
        ''' The Negative fields from here through TotalNegativeCharge mirror the Published set
        ''' member for member, again all text with no arithmetic between them.
        ''' </summary>
        Private negativeFreightField As String
        
        Private negativeAODField As String
        
        Private negativeCODField As String
        
        Private negativeSaturdayDeliveryChargeField As String
        
        Private negativeInsuranceChargeField As String
        
        Private negativeCallTagNumberField As String
        
        Private negativeCallTagChargeField As String
        
        Private negativeAdditionalChargeField As String
        
        ''' <summary>
        ''' Spelled HazardousMaterial here but HazardousMaterials in the Published set; the element
        ''' names differ accordingly, so both spellings must stay as they are to keep matching the
        ''' XML.
        ''' </summary>
        Private negativeHazardousMaterialChargeField As String
        
        Private negativeSurchargeField As String
        
        Private negativeDiscountField As String
        
        ''' <summary>
        ''' Like TotalPublishedCharge, taken as sent rather than summed from the Negative fields.
        ''' </summary>
        Private totalNegativeChargeField As String
        
        ''' <summary>
        ''' A String here but a Nullable Decimal on ShippingInformationDetails, even though both use
        ''' the element name InsuranceValue; moving a value between the two requires parsing or
        ''' formatting.
        ''' </summary>
        Private insuranceValueField As String
        
        Private pickupNumberField As String
        
        Private shippingZoneField As String
        
        Private billOfLadingNumberField As String
        
        Private shippingNumberField As String
        
        Private sUPIDField As String
        
        ''' <summary>
        ''' Another flag kept as text, with the same exact-match rule as VoidFlag.
        ''' </summary>
        Private hundredWeightFlagField As String
        
        Private shipmentIDField As String
        
        ''' <summary>
        ''' Text amount, independent of both totals above; no relation among the three is enforced.
        ''' </summary>
        Private totalShipmentChargeField As String
        
        Private thirdPartyAccountNumberField As String
        
        ''' <summary>
        ''' Property Fkey is spelled with a lower-case k here, unlike FKey on
        ''' ShortTrackingInformation, and is nil-capable through IsNullable.
        ''' </summary>
        Private fkeyField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' The remaining members from here to the end are free-text strings with no validation,
        ''' each omitted from output when Nothing.
        ''' </summary>
        Private pronumField As String
        
        Private trailerNOField As String
        
        Private serialNOField As String
        
        Private masterBOLField As String
        
        ''' <summary>
        ''' Last member of the record; as with the others, its value is passed through exactly as
        ''' received or assigned.
        ''' </summary>
        Private packagePaymentInformationField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                ' Returns Nothing when the element was nil or absent; check HasValue before
                ' reading Value.
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippedPackageIdentifier() As String
            Get
                Return Me.shippedPackageIdentifierField
            End Get
            Set
                Me.shippedPackageIdentifierField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PostDate() As System.Nullable(Of Date)
            Get
                ' A nil or missing element gives Nothing, while a malformed date string makes
                ' deserialization of the whole response fail rather than this one property.
                Return Me.postDateField
            End Get
            Set
                ' Assigning Nothing makes the next serialization write xsi:nil for PostDate.
                Me.postDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingID() As String
            Get
                Return Me.trackingIDField
            End Get
            Set
                Me.trackingIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceType() As String
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackageType() As String
            Get
                Return Me.packageTypeField
            End Get
            Set
                Me.packageTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VoidFlag() As String
            Get
                ' Returns the raw flag text; there is no normalization of case or whitespace.
                Return Me.voidFlagField
            End Get
            Set
                Me.voidFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As String
            Get
                ' Returns unparsed text; an empty string and Nothing both need handling before
                ' converting to a number.
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Initials() As String
            Get
                Return Me.initialsField
            End Get
            Set
                Me.initialsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipDate() As String
            Get
                ' Returns text only; use an explicit format and culture when converting to Date,
                ' because the class does not know which format the service uses.
                Return Me.shipDateField
            End Get
            Set
                Me.shipDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedFreight() As String
            Get
                Return Me.publishedFreightField
            End Get
            Set
                Me.publishedFreightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedAOD() As String
            Get
                Return Me.publishedAODField
            End Get
            Set
                Me.publishedAODField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedCOD() As String
            Get
                Return Me.publishedCODField
            End Get
            Set
                Me.publishedCODField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedSaturdayDeliveryCharge() As String
            Get
                Return Me.publishedSaturdayDeliveryChargeField
            End Get
            Set
                Me.publishedSaturdayDeliveryChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedInsuranceCharge() As String
            Get
                Return Me.publishedInsuranceChargeField
            End Get
            Set
                Me.publishedInsuranceChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedCallTagNumber() As String
            Get
                Return Me.publishedCallTagNumberField
            End Get
            Set
                Me.publishedCallTagNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedCallTagCharge() As String
            Get
                Return Me.publishedCallTagChargeField
            End Get
            Set
                Me.publishedCallTagChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedAdditionalCharge() As String
            Get
                Return Me.publishedAdditionalChargeField
            End Get
            Set
                Me.publishedAdditionalChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedHazardousMaterialsCharge() As String
            Get
                Return Me.publishedHazardousMaterialsChargeField
            End Get
            Set
                Me.publishedHazardousMaterialsChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedSurcharge() As String
            Get
                Return Me.publishedSurchargeField
            End Get
            Set
                Me.publishedSurchargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PublishedDiscount() As String
            Get
                Return Me.publishedDiscountField
            End Get
            Set
                Me.publishedDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalPublishedCharge() As String
            Get
                ' Read-only use of this value is independent of the Published fields; editing them
                ' does not change it.
                Return Me.totalPublishedChargeField
            End Get
            Set
                Me.totalPublishedChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeFreight() As String
            Get
                Return Me.negativeFreightField
            End Get
            Set
                Me.negativeFreightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeAOD() As String
            Get
                Return Me.negativeAODField
            End Get
            Set
                Me.negativeAODField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeCOD() As String
            Get
                Return Me.negativeCODField
            End Get
            Set
                Me.negativeCODField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeSaturdayDeliveryCharge() As String
            Get
                Return Me.negativeSaturdayDeliveryChargeField
            End Get
            Set
                Me.negativeSaturdayDeliveryChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeInsuranceCharge() As String
            Get
                Return Me.negativeInsuranceChargeField
            End Get
            Set
                Me.negativeInsuranceChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeCallTagNumber() As String
            Get
                Return Me.negativeCallTagNumberField
            End Get
            Set
                Me.negativeCallTagNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeCallTagCharge() As String
            Get
                Return Me.negativeCallTagChargeField
            End Get
            Set
                Me.negativeCallTagChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeAdditionalCharge() As String
            Get
                Return Me.negativeAdditionalChargeField
            End Get
            Set
                Me.negativeAdditionalChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeHazardousMaterialCharge() As String
            Get
                Return Me.negativeHazardousMaterialChargeField
            End Get
            Set
                Me.negativeHazardousMaterialChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeSurcharge() As String
            Get
                Return Me.negativeSurchargeField
            End Get
            Set
                Me.negativeSurchargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NegativeDiscount() As String
            Get
                Return Me.negativeDiscountField
            End Get
            Set
                Me.negativeDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalNegativeCharge() As String
            Get
                ' Same as TotalPublishedCharge: changing any Negative field leaves this value
                ' untouched.
                Return Me.totalNegativeChargeField
            End Get
            Set
                Me.totalNegativeChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InsuranceValue() As String
            Get
                ' Text form of the insurance value; ShippingInformationDetails.InsuranceValue is
                ' the Decimal counterpart.
                Return Me.insuranceValueField
            End Get
            Set
                Me.insuranceValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PickupNumber() As String
            Get
                Return Me.pickupNumberField
            End Get
            Set
                Me.pickupNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingZone() As String
            Get
                Return Me.shippingZoneField
            End Get
            Set
                Me.shippingZoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillOfLadingNumber() As String
            Get
                Return Me.billOfLadingNumberField
            End Get
            Set
                Me.billOfLadingNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingNumber() As String
            Get
                Return Me.shippingNumberField
            End Get
            Set
                Me.shippingNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SUPID() As String
            Get
                Return Me.sUPIDField
            End Get
            Set
                Me.sUPIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HundredWeightFlag() As String
            Get
                Return Me.hundredWeightFlagField
            End Get
            Set
                Me.hundredWeightFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipmentID() As String
            Get
                Return Me.shipmentIDField
            End Get
            Set
                Me.shipmentIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalShipmentCharge() As String
            Get
                Return Me.totalShipmentChargeField
            End Get
            Set
                Me.totalShipmentChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyAccountNumber() As String
            Get
                Return Me.thirdPartyAccountNumberField
            End Get
            Set
                Me.thirdPartyAccountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Fkey() As System.Nullable(Of Integer)
            Get
                ' Same HasValue rule as SeqID; GetValueOrDefault returns 0 when empty.
                Return Me.fkeyField
            End Get
            Set
                ' Assigning Nothing makes the element serialize as xsi:nil.
                Me.fkeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Pronum() As String
            Get
                Return Me.pronumField
            End Get
            Set
                Me.pronumField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrailerNO() As String
            Get
                Return Me.trailerNOField
            End Get
            Set
                Me.trailerNOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SerialNO() As String
            Get
                Return Me.serialNOField
            End Get
            Set
                Me.serialNOField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MasterBOL() As String
            Get
                Return Me.masterBOLField
            End Get
            Set
                Me.masterBOLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagePaymentInformation() As String
            Get
                Return Me.packagePaymentInformationField
            End Get
            Set
                ' Assignment replaces the text outright; no merging with earlier content.
                Me.packagePaymentInformationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Partial Public Class ShippingInformationDetails
        Inherits PMObject
        
        ''' <summary>
        ''' PackageID is text, so values with leading zeros keep them, while PickSlipID next to it
        ''' is a nullable Integer written as xsi:nil when empty.
        ''' </summary>
        Private packageIDField As String
        
        ''' <summary>
        ''' Nullable with IsNullable, so a missing pick slip reads as Nothing rather than 0.
        ''' </summary>
        Private pickSlipIDField As System.Nullable(Of Integer)
        
        Private productIDField As String
        
        Private descriptionField As String
        
        Private revisionField As String
        
        ''' <summary>
        ''' Decimal keeps base-10 amounts exact: 0.1 plus 0.2 gives exactly 0.3, which a Double
        ''' would not.
        ''' </summary>
        Private customsValueField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' A typed Double, in contrast with the text Weight on TrackingInformation; no unit is
        ''' attached, and WeightType holds text that travels alongside it unchecked.
        ''' </summary>
        Private defaultWeightField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Nullable Integer; arithmetic on it in VB is lifted, so Quantity times any value gives
        ''' Nothing when Quantity is Nothing.
        ''' </summary>
        Private quantityField As System.Nullable(Of Integer)
        
        Private countryOfOriginField As String
        
        Private tariffCodeField As String
        
        Private unitOfMeasureField As String
        
        Private commodityDescriptionField As String
        
        ''' <summary>
        ''' Decimal counterpart of the text InsuranceValue on TrackingInformation, with nil written
        ''' when Nothing.
        ''' </summary>
        Private insuranceValueField As System.Nullable(Of Decimal)
        
        Private nMFCNumberField As String
        
        Private freightClassField As String
        
        Private weightTypeField As String
        
        ''' <summary>
        ''' Height, Width and Length are Single, which keeps about seven significant digits, so
        ''' 12.345678 comes back near 12.34568. With VB's lifted operators, Height * Width * Length
        ''' is Nothing if any of the three is Nothing, for example 2, 3 and Nothing.
        ''' </summary>
        Private heightField As System.Nullable(Of Single)
        
        Private widthField As System.Nullable(Of Single)
        
        Private lengthField As System.Nullable(Of Single)
        
        ''' <summary>
        ''' SKUNumberSeqID and SKUHeaderSeqID are separate nullable integers; the class keeps no
        ''' link between them.
        ''' </summary>
        Private sKUNumberSeqIDField As System.Nullable(Of Integer)
        
        Private sKUHeaderSeqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nullable Date with IsNullable; Nothing is written as xsi:nil.
        ''' </summary>
        Private packDateField As System.Nullable(Of Date)
        
        Private bOLReferenceField As String
        
        ''' <summary>
        ''' A String, unlike VersionExpirationDate below which is a Nullable Date, so only the
        ''' expiration goes through date parsing when read.
        ''' </summary>
        Private versionDateField As String
        
        ''' <summary>
        ''' Last member of the record; a nil element reads as Nothing.
        ''' </summary>
        Private versionExpirationDateField As System.Nullable(Of Date)
        
        '''<remarks/>
        Public Property PackageID() As String
            Get
                Return Me.packageIDField
            End Get
            Set
                Me.packageIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PickSlipID() As System.Nullable(Of Integer)
            Get
                Return Me.pickSlipIDField
            End Get
            Set
                Me.pickSlipIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductID() As String
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Revision() As String
            Get
                Return Me.revisionField
            End Get
            Set
                Me.revisionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomsValue() As System.Nullable(Of Decimal)
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DefaultWeight() As System.Nullable(Of Double)
            Get
                Return Me.defaultWeightField
            End Get
            Set
                Me.defaultWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Quantity() As System.Nullable(Of Integer)
            Get
                ' Returns Nothing for a nil or missing element; GetValueOrDefault yields 0 in that
                ' case.
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryOfOrigin() As String
            Get
                Return Me.countryOfOriginField
            End Get
            Set
                Me.countryOfOriginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TariffCode() As String
            Get
                Return Me.tariffCodeField
            End Get
            Set
                Me.tariffCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UnitOfMeasure() As String
            Get
                Return Me.unitOfMeasureField
            End Get
            Set
                Me.unitOfMeasureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommodityDescription() As String
            Get
                Return Me.commodityDescriptionField
            End Get
            Set
                Me.commodityDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InsuranceValue() As System.Nullable(Of Decimal)
            Get
                ' Returns the Decimal amount or Nothing; no currency is attached.
                Return Me.insuranceValueField
            End Get
            Set
                Me.insuranceValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NMFCNumber() As String
            Get
                Return Me.nMFCNumberField
            End Get
            Set
                Me.nMFCNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightClass() As String
            Get
                Return Me.freightClassField
            End Get
            Set
                Me.freightClassField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WeightType() As String
            Get
                Return Me.weightTypeField
            End Get
            Set
                Me.weightTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Height() As System.Nullable(Of Single)
            Get
                ' Returns the Single as parsed; rounding to Single precision has already happened
                ' on read.
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Width() As System.Nullable(Of Single)
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Length() As System.Nullable(Of Single)
            Get
                Return Me.lengthField
            End Get
            Set
                ' Stored as given; a negative or zero dimension is accepted without complaint.
                Me.lengthField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SKUNumberSeqID() As System.Nullable(Of Integer)
            Get
                Return Me.sKUNumberSeqIDField
            End Get
            Set
                Me.sKUNumberSeqIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SKUHeaderSeqID() As System.Nullable(Of Integer)
            Get
                Return Me.sKUHeaderSeqIDField
            End Get
            Set
                Me.sKUHeaderSeqIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackDate() As System.Nullable(Of Date)
            Get
                ' Check HasValue before using Value; a nil element reads as Nothing.
                Return Me.packDateField
            End Get
            Set
                Me.packDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BOLReference() As String
            Get
                Return Me.bOLReferenceField
            End Get
            Set
                Me.bOLReferenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VersionDate() As String
            Get
                ' Returns text only; convert it to a Date with an explicit format if comparing it
                ' with VersionExpirationDate.
                Return Me.versionDateField
            End Get
            Set
                Me.versionDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VersionExpirationDate() As System.Nullable(Of Date)
            Get
                ' Returns Nothing when the element was nil, so callers cannot assume every version
                ' expires.
                Return Me.versionExpirationDateField
            End Get
            Set
                ' Assigning Nothing makes the element serialize as xsi:nil; any Date is accepted,
                ' with no check against VersionDate.
                Me.versionExpirationDateField = value
            End Set
        End Property
    End Class
End Namespace
