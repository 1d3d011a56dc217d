' Defines the data classes that XmlSerializer maps to and from the SOAP messages of a web service:
' a search-preferences SOAP header, record references, deleted-record filters and results, status
' reports and asynchronous-result wrappers. No class holds logic; each property only reads or
' writes its own backing field, and the attributes decide the XML shape: element or attribute,
' namespace, element names, and which subclasses may appear. Optional value-type members come
' paired with an XmlIgnore'd Specified flag, which the serializer checks before writing the value
' and sets to True when it reads one. The abstract bases BaseRef and AsyncResult list their
' subclasses with XmlInclude, so polymorphic members such as DeletedRecord.record can be written
' and read with an xsi:type. A caller fills filters and the header before a call, and responses
' come back as graphs of GetDeletedResult, Status and ReadResponseList.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("searchPreferences", [Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class SearchPreferences
        Inherits System.Web.Services.Protocols.SoapHeader

        ''' <summary>
        ''' Starts True from the constructor, so that its DefaultValue(True) and the field agree;
        ''' the serializer omits the element while the value is still True.
        ''' </summary>
        Private bodyFieldsOnlyField As Boolean

        ''' <summary>
        ''' Paired with the same DefaultValue(True) rule as bodyFieldsOnly, so only an explicit
        ''' False is ever put in the header.
        ''' </summary>
        Private returnSearchColumnsField As Boolean

        ''' <summary>
        ''' Plain Integer with no default attribute: it goes into the header only when
        ''' pageSizeSpecified is True, so setting pageSize = 50 alone sends nothing.
        ''' </summary>
        Private pageSizeField As Integer

        ''' <summary>
        ''' The flag XmlSerializer reads for pageSize; reading a header that carries pageSize also
        ''' sets it True.
        ''' </summary>
        Private pageSizeFieldSpecified As Boolean

        ''' <summary>
        ''' Needed so a new or deserialized header reads True for both booleans when their elements
        ''' are absent; without it they would start False, which differs from the DefaultValue and
        ''' would be written out as explicit false.
        ''' </summary>
        Public Sub New()
            ' Runs the SoapHeader constructor before the fields are set.
            MyBase.New
            Me.bodyFieldsOnlyField = true
            Me.returnSearchColumnsField = true
        End Sub

        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property bodyFieldsOnly() As Boolean
            Get
                Return Me.bodyFieldsOnlyField
            End Get
            Set(value As Boolean)
                ' Setting True here makes the element disappear from the written header, because
                ' it then matches the declared default.
                Me.bodyFieldsOnlyField = value
            End Set
        End Property

        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property returnSearchColumns() As Boolean
            Get
                Return Me.returnSearchColumnsField
            End Get
            Set(value As Boolean)
                ' Likewise, only False changes what is written; True is indistinguishable from
                ' leaving the property alone.
                Me.returnSearchColumnsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property pageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set(value As Integer)
                ' Setting this does not touch pageSizeSpecified; callers must set both for the
                ' value to be sent.
                Me.pageSizeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageSizeSpecified() As Boolean
            Get
                Return Me.pageSizeFieldSpecified
            End Get
            Set(value As Boolean)
                ' XmlIgnore keeps this flag out of the XML itself; it only steers whether pageSize
                ' is written.
                Me.pageSizeFieldSpecified = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class DeletedRecord

        ''' <summary>
        ''' A Date is a value type and can't be Nothing, so whether the element was present is
        ''' carried by deletedDateSpecified instead.
        ''' </summary>
        Private deletedDateField As Date

        ''' <summary>
        ''' Tells apart a missing deletedDate from one equal to Date's default value; the serializer
        ''' sets it True when it reads the element.
        ''' </summary>
        Private deletedDateFieldSpecified As Boolean

        ''' <summary>
        ''' Declared as the abstract BaseRef, so the serializer picks the concrete subclass from the
        ''' xsi:type on the element, using the XmlInclude list on BaseRef.
        ''' </summary>
        Private recordField As BaseRef

        '''<remarks/>
        Public Property deletedDate() As Date
            Get
                Return Me.deletedDateField
            End Get
            Set(value As Date)
                Me.deletedDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property deletedDateSpecified() As Boolean
            Get
                Return Me.deletedDateFieldSpecified
            End Get
            Set(value As Boolean)
                Me.deletedDateFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property record() As BaseRef
            Get
                ' May return any BaseRef subclass; callers must type-check before reading members
                ' such as internalId.
                Return Me.recordField
            End Get
            Set(value As BaseRef)
                Me.recordField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InitializeAuxRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InitializeRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomTransactionRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RecordRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomizationRef)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class BaseRef

        ''' <summary>
        ''' The only member shared by every reference subclass; a Nothing value is omitted as an
        ''' element.
        ''' </summary>
        Private nameField As String

        '''<remarks/>
        Public Property name() As String
            Get
                ' Written as a child element, while the identifiers on the subclasses are written
                ' as XML attributes.
                Return Me.nameField
            End Get
            Set(value As String)
                Me.nameField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InitializeAuxRef
        Inherits BaseRef

        ''' <summary>
        ''' An enum attribute; whether it appears depends on typeSpecified, since an enum can't be
        ''' Nothing.
        ''' </summary>
        Private typeField As InitializeAuxRefType

        ''' <summary>
        ''' Must be set True by a caller for type to be written; left False, the type attribute is
        ''' dropped even if type holds a value.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' String attributes need no Specified flag: Nothing leaves the attribute out.
        ''' </summary>
        Private internalIdField As String

        ''' <summary>
        ''' Carried alongside internalId as a separate attribute; the class itself doesn't require
        ''' either to be set.
        ''' </summary>
        Private externalIdField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property type() As InitializeAuxRefType
            Get
                Return Me.typeField
            End Get
            Set(value As InitializeAuxRefType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property typeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(value As Boolean)
                ' Deserialization sets this True only when the type attribute was present in the
                ' XML.
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set(value As String)
                Me.internalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set(value As String)
                Me.externalIdField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InitializeRef
        Inherits BaseRef

        ''' <summary>
        ''' Same shape as InitializeAuxRef but typed with InitializeRefType, so the allowed
        ''' attribute values come from that enum.
        ''' </summary>
        Private typeField As InitializeRefType

        ''' <summary>
        ''' Same rule as in InitializeAuxRef: type is written only while this flag is True.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' Written as an attribute and omitted while Nothing.
        ''' </summary>
        Private internalIdField As String

        Private externalIdField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property type() As InitializeRefType
            Get
                Return Me.typeField
            End Get
            Set(value As InitializeRefType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property typeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(value As Boolean)
                ' XmlIgnore keeps this flag out of the XML; it only gates whether type is written.
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set(value As String)
                Me.internalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set(value As String)
                Me.externalIdField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomTransactionRef
        Inherits BaseRef

        ''' <summary>
        ''' This class has no enum type and no Specified flags: all four identifiers are strings,
        ''' each written as an attribute only when not Nothing.
        ''' </summary>
        Private internalIdField As String

        Private externalIdField As String

        ''' <summary>
        ''' typeId is a string attribute here, unlike RecordRef.type, which is an enum with a
        ''' Specified flag.
        ''' </summary>
        Private typeIdField As String

        ''' <summary>
        ''' Another optional string attribute; the class places no rule on which identifiers must be
        ''' filled.
        ''' </summary>
        Private scriptIdField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set(value As String)
                Me.internalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set(value As String)
                Me.externalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property typeId() As String
            Get
                Return Me.typeIdField
            End Get
            Set(value As String)
                ' Setting Nothing removes the typeId attribute from the next serialization.
                Me.typeIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                Return Me.scriptIdField
            End Get
            Set(value As String)
                Me.scriptIdField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomRecordRef
        Inherits BaseRef

        ''' <summary>
        ''' Has the same four string attributes as CustomTransactionRef, but a distinct XML type, so
        ''' xsi:type tells the two apart.
        ''' </summary>
        Private internalIdField As String

        Private externalIdField As String

        ''' <summary>
        ''' A string attribute, omitted when Nothing.
        ''' </summary>
        Private typeIdField As String

        Private scriptIdField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set(value As String)
                Me.internalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set(value As String)
                Me.externalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property typeId() As String
            Get
                Return Me.typeIdField
            End Get
            Set(value As String)
                ' No check on the value; whatever string is set is written as-is.
                Me.typeIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                Return Me.scriptIdField
            End Get
            Set(value As String)
                ' Setting Nothing drops the scriptId attribute from the written element.
                Me.scriptIdField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomizationRef))>  _
    Public Class RecordRef
        Inherits BaseRef

        ''' <summary>
        ''' RecordRef also lists CustomizationRef in its own XmlInclude, so a RecordRef member may
        ''' hold that subclass too.
        ''' </summary>
        Private internalIdField As String

        Private externalIdField As String

        ''' <summary>
        ''' The RecordType enum value is written as the type attribute only when typeSpecified is
        ''' True.
        ''' </summary>
        Private typeField As RecordType

        ''' <summary>
        ''' A caller who sets type without setting this flag sends a reference with no type
        ''' attribute.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set(value As String)
                ' Written as an attribute and omitted while Nothing.
                Me.internalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set(value As String)
                Me.externalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property type() As RecordType
            Get
                Return Me.typeField
            End Get
            Set(value As RecordType)
                ' Changing type leaves typeSpecified as it was; set both together.
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property typeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(value As Boolean)
                ' XmlIgnore keeps this flag out of the XML; it only gates whether type is written.
                Me.typeFieldSpecified = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomizationRef
        Inherits RecordRef

        ''' <summary>
        ''' Adds one string attribute to those inherited from RecordRef (internalId, externalId,
        ''' type and name).
        ''' </summary>
        Private scriptIdField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                Return Me.scriptIdField
            End Get
            Set(value As String)
                ' Written only when not Nothing, independent of the inherited identifiers.
                Me.scriptIdField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetDeletedResult

        ''' <summary>
        ''' The call's overall outcome; a reference-type element, so Nothing leaves it out.
        ''' </summary>
        Private statusField As Status

        ''' <summary>
        ''' Each count or page number here has its own Specified flag; read the flag before trusting
        ''' a value, since an absent element leaves the Integer at 0.
        ''' </summary>
        Private totalRecordsField As Integer

        ''' <summary>
        ''' True after deserialization only if the response carried totalRecords.
        ''' </summary>
        Private totalRecordsFieldSpecified As Boolean

        ''' <summary>
        ''' Page size of this result; meaningful only when pageSizeSpecified is True.
        ''' </summary>
        Private pageSizeField As Integer

        Private pageSizeFieldSpecified As Boolean

        ''' <summary>
        ''' Total page count, paired with totalPagesSpecified like the other counts.
        ''' </summary>
        Private totalPagesField As Integer

        Private totalPagesFieldSpecified As Boolean

        ''' <summary>
        ''' Which page this result holds; check pageIndexSpecified first, because 0 is also the
        ''' value left when the element is absent.
        ''' </summary>
        Private pageIndexField As Integer

        Private pageIndexFieldSpecified As Boolean

        ''' <summary>
        ''' Serialized as a wrapper deletedRecordList element holding one deletedRecord child per
        ''' array item.
        ''' </summary>
        Private deletedRecordListField() As DeletedRecord

        '''<remarks/>
        Public Property status() As Status
            Get
                ' Check this before using the counts or the list.
                Return Me.statusField
            End Get
            Set(value As Status)
                Me.statusField = value
            End Set
        End Property

        '''<remarks/>
        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set(value As Integer)
                ' Setting totalRecords alone does not make it serialize; totalRecordsSpecified
                ' must also be True.
                Me.totalRecordsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set(value As Boolean)
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property pageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set(value As Integer)
                Me.pageSizeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageSizeSpecified() As Boolean
            Get
                Return Me.pageSizeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pageSizeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property totalPages() As Integer
            Get
                Return Me.totalPagesField
            End Get
            Set(value As Integer)
                Me.totalPagesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalPagesSpecified() As Boolean
            Get
                Return Me.totalPagesFieldSpecified
            End Get
            Set(value As Boolean)
                ' XmlIgnore keeps this flag out of the XML; it only records whether totalPages was
                ' present.
                Me.totalPagesFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property pageIndex() As Integer
            Get
                Return Me.pageIndexField
            End Get
            Set(value As Integer)
                ' As with the other counts, pageIndexSpecified must also be True for this to be
                ' written.
                Me.pageIndexField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageIndexSpecified() As Boolean
            Get
                Return Me.pageIndexFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pageIndexFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("deletedRecord", IsNullable:=false)>  _
        Public Property deletedRecordList() As DeletedRecord()
            Get
                ' Nothing when the response carried no list element; may also be an empty array,
                ' so test both.
                Return Me.deletedRecordListField
            End Get
            Set(value As DeletedRecord())
                Me.deletedRecordListField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class Status

        ''' <summary>
        ''' Mapped with XmlElement, so the details appear as repeated statusDetail elements directly
        ''' inside status, with no wrapper.
        ''' </summary>
        Private statusDetailField() As StatusDetail

        ''' <summary>
        ''' Written as an attribute only when isSuccessSpecified is True; if the attribute was
        ''' absent on reading, this stays False.
        ''' </summary>
        Private isSuccessField As Boolean

        ''' <summary>
        ''' Lets callers tell an explicit isSuccess="false" apart from no attribute at all.
        ''' </summary>
        Private isSuccessFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("statusDetail")>  _
        Public Property statusDetail() As StatusDetail()
            Get
                ' Nothing when the status has no statusDetail children.
                Return Me.statusDetailField
            End Get
            Set(value As StatusDetail())
                Me.statusDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property isSuccess() As Boolean
            Get
                Return Me.isSuccessField
            End Get
            Set(value As Boolean)
                ' Setting this alone does not write the attribute; isSuccessSpecified must also be
                ' True.
                Me.isSuccessField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isSuccessSpecified() As Boolean
            Get
                Return Me.isSuccessFieldSpecified
            End Get
            Set(value As Boolean)
                Me.isSuccessFieldSpecified = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class StatusDetail

        ''' <summary>
        ''' An enum element with no Specified flag, so it is always written.
        ''' </summary>
        Private codeField As StatusDetailCodeType

        ''' <summary>
        ''' Free text; Nothing leaves the message element out.
        ''' </summary>
        Private messageField As String

        ''' <summary>
        ''' Initialized to ERROR, so a detail read from XML without a type attribute reports ERROR,
        ''' and a new detail starts as ERROR too.
        ''' </summary>
        Private typeField As StatusDetailType = StatusDetailType.[ERROR]

        '''<remarks/>
        Public Property code() As StatusDetailCodeType
            Get
                Return Me.codeField
            End Get
            Set(value As StatusDetailCodeType)
                Me.codeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set(value As String)
                Me.messageField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(), _
         System.ComponentModel.DefaultValueAttribute(0)> _
        Public Property type() As StatusDetailType
            Get
                ' Written as an attribute of the statusDetail element rather than as a child
                ' element.
                Return Me.typeField
            End Get
            Set(value As StatusDetailType)
                Me.typeField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetDeletedFilter

        ''' <summary>
        ''' Each criterion in this filter is a reference-type element; leaving one Nothing omits it,
        ''' so only the criteria that are set are sent.
        ''' </summary>
        Private deletedDateField As SearchDateField

        ''' <summary>
        ''' Multi-select enum criterion whose values are plain strings rather than a typed enum.
        ''' </summary>
        Private typeField As SearchEnumMultiSelectField

        ''' <summary>
        ''' String criterion; its operator is written only when that object's operatorSpecified is
        ''' True.
        ''' </summary>
        Private scriptIdField As SearchStringField

        '''<remarks/>
        Public Property deletedDate() As SearchDateField
            Get
                ' Returns the same SearchDateField instance that was set, not a copy, so changes
                ' made through it show up in the filter.
                Return Me.deletedDateField
            End Get
            Set(value As SearchDateField)
                Me.deletedDateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property type() As SearchEnumMultiSelectField
            Get
                Return Me.typeField
            End Get
            Set(value As SearchEnumMultiSelectField)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property scriptId() As SearchStringField
            Get
                Return Me.scriptIdField
            End Get
            Set(value As SearchStringField)
                Me.scriptIdField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchDateField

        ''' <summary>
        ''' An enum naming a date, offered as an alternative to the explicit searchValue dates; it
        ''' is written only with its Specified flag set.
        ''' </summary>
        Private predefinedSearchValueField As SearchDate

        ''' <summary>
        ''' False by default, so predefinedSearchValue is not sent unless a caller sets this True.
        ''' </summary>
        Private predefinedSearchValueFieldSpecified As Boolean

        ''' <summary>
        ''' Explicit date; as a value type it needs searchValueSpecified to be written.
        ''' </summary>
        Private searchValueField As Date

        ''' <summary>
        ''' Must be True for searchValue to appear; a date set without it is silently dropped.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean

        ''' <summary>
        ''' A second explicit date with its own flag, independent of searchValue.
        ''' </summary>
        Private searchValue2Field As Date

        ''' <summary>
        ''' Gates searchValue2 the same way searchValueSpecified gates searchValue.
        ''' </summary>
        Private searchValue2FieldSpecified As Boolean

        ''' <summary>
        ''' Written as the operator attribute; the VB keyword is escaped with brackets in the
        ''' property name, but the XML name stays operator.
        ''' </summary>
        Private operatorField As SearchDateFieldOperator

        ''' <summary>
        ''' Without this set True, no operator attribute is written even if one was assigned.
        ''' </summary>
        Private operatorFieldSpecified As Boolean

        '''<remarks/>
        Public Property predefinedSearchValue() As SearchDate
            Get
                Return Me.predefinedSearchValueField
            End Get
            Set(value As SearchDate)
                Me.predefinedSearchValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property predefinedSearchValueSpecified() As Boolean
            Get
                Return Me.predefinedSearchValueFieldSpecified
            End Get
            Set(value As Boolean)
                Me.predefinedSearchValueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property searchValue() As Date
            Get
                Return Me.searchValueField
            End Get
            Set(value As Date)
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                Return Me.searchValueFieldSpecified
            End Get
            Set(value As Boolean)
                ' XmlIgnore keeps this flag out of the XML; it only gates searchValue.
                Me.searchValueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property searchValue2() As Date
            Get
                Return Me.searchValue2Field
            End Get
            Set(value As Date)
                Me.searchValue2Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValue2Specified() As Boolean
            Get
                Return Me.searchValue2FieldSpecified
            End Get
            Set(value As Boolean)
                Me.searchValue2FieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchDateFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set(value As SearchDateFieldOperator)
                ' Setting the operator does not set operatorSpecified; do both.
                Me.operatorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.operatorFieldSpecified = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchEnumMultiSelectField

        ''' <summary>
        ''' Each array item becomes its own searchValue element; Nothing writes none.
        ''' </summary>
        Private searchValueField() As String

        ''' <summary>
        ''' Enum attribute gated by operatorSpecified, as in SearchDateField.
        ''' </summary>
        Private operatorField As SearchEnumMultiSelectFieldOperator

        Private operatorFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("searchValue")>  _
        Public Property searchValue() As String()
            Get
                Return Me.searchValueField
            End Get
            Set(value As String())
                ' Stores the caller's array itself, so later edits to that array change what gets
                ' serialized.
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchEnumMultiSelectFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set(value As SearchEnumMultiSelectFieldOperator)
                ' Stored as-is; operatorSpecified must be True for it to reach the XML.
                Me.operatorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.operatorFieldSpecified = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchStringField

        ''' <summary>
        ''' Single string value written as a child element; Nothing omits it.
        ''' </summary>
        Private searchValueField As String

        ''' <summary>
        ''' Written as the operator attribute only when operatorSpecified is True.
        ''' </summary>
        Private operatorField As SearchStringFieldOperator

        Private operatorFieldSpecified As Boolean

        '''<remarks/>
        Public Property searchValue() As String
            Get
                Return Me.searchValueField
            End Get
            Set(value As String)
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchStringFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set(value As SearchStringFieldOperator)
                ' Setting this does not change operatorSpecified; set both for the operator to be
                ' sent.
                Me.operatorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                Return Me.operatorFieldSpecified
            End Get
            Set(value As Boolean)
                Me.operatorFieldSpecified = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncInitializeListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncSearchResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncGetListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncDeleteListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncUpsertListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncUpdateListResult)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AsyncAddListResult)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class AsyncResult

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncInitializeListResult
        Inherits AsyncResult

        ''' <summary>
        ''' The only payload of this async result; Nothing if the element was absent.
        ''' </summary>
        Private readResponseListField As ReadResponseList

        '''<remarks/>
        Public Property readResponseList() As ReadResponseList
            Get
                Return Me.readResponseListField
            End Get
            Set(value As ReadResponseList)
                Me.readResponseListField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ReadResponseList

        ''' <summary>
        ''' Mapped into the core namespace even though this class lives in the messages namespace,
        ''' so the status element must be qualified with that namespace on the wire.
        ''' </summary>
        Private statusField As Status

        ''' <summary>
        ''' Repeated readResponse elements with no wrapper element, one per array item.
        ''' </summary>
        Private readResponseField() As ReadResponse

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")> _
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set(value As Status)
                Me.statusField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("readResponse")> _
        Public Property readResponse() As ReadResponse()
            Get
                ' Nothing when no readResponse elements were present.
                Return Me.readResponseField
            End Get
            Set(value As ReadResponse())
                Me.readResponseField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ReadResponse

        ''' <summary>
        ''' Per-item outcome; like the list status, it is qualified with the core namespace.
        ''' </summary>
        Private statusField As Status

        ''' <summary>
        ''' The record returned for this item; check status before relying on it, as it may be
        ''' Nothing.
        ''' </summary>
        Private recordField As Record

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")> _
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set(value As Status)
                Me.statusField = value
            End Set
        End Property

        '''<remarks/>
        Public Property record() As Record
            Get
                Return Me.recordField
            End Get
            Set(value As Record)
                Me.recordField = value
            End Set
        End Property

    End Class

End Namespace
