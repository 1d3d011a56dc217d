' Defines a SOAP client helper and the XML-serializable data classes that the service's request
' and response messages are built from. XmlSerializer reads and writes each class through its
' public properties, and every property simply stores into a private backing field. Optional
' value-type members come in pairs with a Boolean "Specified" property that decides whether the
' element is sent at all. The classes nest into one another: link entities hold file-info arrays,
' add-entities hold sample and file objects, cart products and payment methods hold key/value
' arrays, and gift-message pairs join a cart product to a message.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace magentoweb
    
    Partial Public Class MagentoService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance itself, returns False before any parsing is
            ' attempted. Any other string goes on to the Uri constructor below.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed address, so the caller
            ' must pass an absolute URL. When no port is given, Uri supplies the scheme default
            ' (80 for http, 443 for https), which is below 1024.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' This return is reached for every absolute URL whose host is not localhost, or whose
            ' port is below 1024.
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Describes one downloadable link as the service returns it. XmlType puts the type in the
    ''' "urn:Magento" XML namespace, while each member's Unqualified form keeps its child elements
    ''' out of any namespace. Serializable lets instances be binary-serialized, DebuggerStepThrough
    ''' makes the debugger step over these accessors, and DesignerCategory("code") opens the file in
    ''' the code view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductDownloadableLinkEntity
        
        ''' <summary>
        ''' The link id is carried as text, so no numeric check is done on it here.
        ''' </summary>
        Private link_idField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' The price travels as a string. The caller has to format and parse it; nothing in this
        ''' class converts it to a number.
        ''' </summary>
        Private priceField As String
        
        ''' <summary>
        ''' Backing value for number_of_downloads. On its own it does not decide whether the element
        ''' is sent; number_of_downloadsFieldSpecified does that.
        ''' </summary>
        Private number_of_downloadsField As Integer
        
        ''' <summary>
        ''' When this is False, XmlSerializer leaves number_of_downloads out of the XML even if the
        ''' Integer holds a value. When an incoming message contains the element, the serializer
        ''' sets it to True.
        ''' </summary>
        Private number_of_downloadsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer flag with its own Specified partner below. An unset instance therefore omits it
        ''' instead of sending 0.
        ''' </summary>
        Private is_unlimitedField As Integer
        
        Private is_unlimitedFieldSpecified As Boolean
        
        ''' <summary>
        ''' is_shareable has no Specified partner in this class, so it is written on every
        ''' serialization, as 0 when never assigned.
        ''' </summary>
        Private is_shareableField As Integer
        
        Private link_urlField As String
        
        Private link_typeField As String
        
        Private sample_fileField As String
        
        Private sample_urlField As String
        
        Private sample_typeField As String
        
        ''' <summary>
        ''' sort_order has no Specified partner here, so it is always serialized, defaulting to 0.
        ''' In catalogProductDownloadableLinkAddEntity the same name is optional, and in
        ''' catalogProductDownloadableLinkSampleEntity it is a String.
        ''' </summary>
        Private sort_orderField As Integer
        
        ''' <summary>
        ''' Array of file descriptions. A Nothing array produces no wrapper element, and an empty
        ''' array produces an empty one.
        ''' </summary>
        Private file_saveField() As catalogProductDownloadableLinkFileInfoEntity
        
        Private sample_file_saveField() As catalogProductDownloadableLinkFileInfoEntity
        
        ''' <summary>
        ''' Unqualified means the child element is written without a namespace. For example, the
        ''' element is named link_id, with no "urn:Magento" prefix, inside a namespaced parent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property link_id() As String
            Get
                Return Me.link_idField
            End Get
            Set
                Me.link_idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property number_of_downloads() As Integer
            Get
                Return Me.number_of_downloadsField
            End Get
            Set
                Me.number_of_downloadsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer matches it to
        ''' number_of_downloads by its "Specified" suffix and uses it only to decide whether to emit
        ''' or record that element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property number_of_downloadsSpecified() As Boolean
            Get
                Return Me.number_of_downloadsFieldSpecified
            End Get
            Set
                Me.number_of_downloadsFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property is_unlimited() As Integer
            Get
                Return Me.is_unlimitedField
            End Get
            Set
                Me.is_unlimitedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing rule as number_of_downloadsSpecified: it must be set to True before
        ''' is_unlimited is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property is_unlimitedSpecified() As Boolean
            Get
                Return Me.is_unlimitedFieldSpecified
            End Get
            Set
                Me.is_unlimitedFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property is_shareable() As Integer
            Get
                Return Me.is_shareableField
            End Get
            Set
                Me.is_shareableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property link_url() As String
            Get
                Return Me.link_urlField
            End Get
            Set
                Me.link_urlField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property link_type() As String
            Get
                Return Me.link_typeField
            End Get
            Set
                Me.link_typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sample_file() As String
            Get
                Return Me.sample_fileField
            End Get
            Set
                Me.sample_fileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sample_url() As String
            Get
                Return Me.sample_urlField
            End Get
            Set
                Me.sample_urlField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sample_type() As String
            Get
                Return Me.sample_typeField
            End Get
            Set
                Me.sample_typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sort_order() As Integer
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a wrapper element named file_save, holding one child element named
        ''' complexObjectArray per item. For example, two file-info objects produce
        ''' &lt;file_save&gt;&lt;complexObjectArray&gt;…&lt;/complexObjectArray&gt;&lt;complexObjectArray&gt;…&lt;/complexObjectArray&gt;&lt;/file_save&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property file_save() As catalogProductDownloadableLinkFileInfoEntity()
            Get
                Return Me.file_saveField
            End Get
            Set
                Me.file_saveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper and item naming as file_save, used for the sample file list.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property sample_file_save() As catalogProductDownloadableLinkFileInfoEntity()
            Get
                Return Me.sample_file_saveField
            End Get
            Set
                Me.sample_file_saveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one stored file of a downloadable link. Instances appear as the items of the
    ''' file_save and sample_file_save arrays in catalogProductDownloadableLinkEntity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductDownloadableLinkFileInfoEntity
        
        Private fileField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' size is an Integer with no Specified partner, so it is serialized on every write, as 0
        ''' when never set. Incoming values are not range-checked.
        ''' </summary>
        Private sizeField As Integer
        
        ''' <summary>
        ''' status is plain text. Nothing here limits which values it may hold.
        ''' </summary>
        Private statusField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property file() As String
            Get
                Return Me.fileField
            End Get
            Set
                Me.fileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property size() As Integer
            Get
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one downloadable sample as the service returns it. Every member is a String, so
    ''' ids and sort order arrive unconverted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductDownloadableLinkSampleEntity
        
        Private sample_idField As String
        
        Private product_idField As String
        
        Private sample_fileField As String
        
        Private sample_urlField As String
        
        Private sample_typeField As String
        
        ''' <summary>
        ''' Unlike the Integer sort_order in the link classes, this one is text. Copying between
        ''' them needs an explicit conversion, and a String that is Nothing is simply omitted from
        ''' the XML.
        ''' </summary>
        Private sort_orderField As String
        
        ''' <summary>
        ''' The three title members below are independent strings. Nothing in this class chooses
        ''' between them or fills one from another.
        ''' </summary>
        Private default_titleField As String
        
        Private store_titleField As String
        
        Private titleField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sample_id() As String
            Get
                Return Me.sample_idField
            End Get
            Set
                Me.sample_idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property product_id() As String
            Get
                Return Me.product_idField
            End Get
            Set
                Me.product_idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sample_file() As String
            Get
                Return Me.sample_fileField
            End Get
            Set
                Me.sample_fileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sample_url() As String
            Get
                Return Me.sample_urlField
            End Get
            Set
                Me.sample_urlField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sample_type() As String
            Get
                Return Me.sample_typeField
            End Get
            Set
                Me.sample_typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sort_order() As String
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property default_title() As String
            Get
                Return Me.default_titleField
            End Get
            Set
                Me.default_titleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property store_title() As String
            Get
                Return Me.store_titleField
            End Get
            Set
                Me.store_titleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request-side description of a new downloadable link. Most Integer members have Specified
    ''' partners, so an instance sends only what the caller marks. The nested sample and file
    ''' members carry the uploaded content descriptions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductDownloadableLinkAddEntity
        
        Private titleField As String
        
        Private priceField As String
        
        ''' <summary>
        ''' is_unlimited is sent only when is_unlimitedSpecified is True. Assigning a value alone
        ''' leaves it out of the request.
        ''' </summary>
        Private is_unlimitedField As Integer
        
        Private is_unlimitedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same rule as is_unlimited: number_of_downloadsSpecified must also be set for the value
        ''' to reach the service.
        ''' </summary>
        Private number_of_downloadsField As Integer
        
        Private number_of_downloadsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike catalogProductDownloadableLinkEntity, is_shareable here is optional and needs
        ''' is_shareableSpecified = True to be sent.
        ''' </summary>
        Private is_shareableField As Integer
        
        Private is_shareableFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested sample description. When this is Nothing, no sample element is written.
        ''' </summary>
        Private sampleField As catalogProductDownloadableLinkAddSampleEntity
        
        ''' <summary>
        ''' type is sent as plain text. This class does not check it against link_url or file.
        ''' </summary>
        Private typeField As String
        
        ''' <summary>
        ''' Reference to a catalogProductDownloadableLinkFileEntity. Only a non-Nothing value is
        ''' serialized.
        ''' </summary>
        Private fileField As catalogProductDownloadableLinkFileEntity
        
        Private link_urlField As String
        
        Private sample_urlField As String
        
        ''' <summary>
        ''' sort_order is optional in this class. For example, setting sort_order = 3 without
        ''' sort_orderSpecified = True sends no sort_order element at all.
        ''' </summary>
        Private sort_orderField As Integer
        
        Private sort_orderFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property is_unlimited() As Integer
            Get
                Return Me.is_unlimitedField
            End Get
            Set
                Me.is_unlimitedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property is_unlimitedSpecified() As Boolean
            Get
                Return Me.is_unlimitedFieldSpecified
            End Get
            Set
                Me.is_unlimitedFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property number_of_downloads() As Integer
            Get
                Return Me.number_of_downloadsField
            End Get
            Set
                Me.number_of_downloadsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property number_of_downloadsSpecified() As Boolean
            Get
                Return Me.number_of_downloadsFieldSpecified
            End Get
            Set
                Me.number_of_downloadsFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property is_shareable() As Integer
            Get
                Return Me.is_shareableField
            End Get
            Set
                Me.is_shareableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property is_shareableSpecified() As Boolean
            Get
                Return Me.is_shareableFieldSpecified
            End Get
            Set
                Me.is_shareableFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The nested object is serialized in place as a child element named sample, with its own
        ''' unqualified children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sample() As catalogProductDownloadableLinkAddSampleEntity
            Get
                Return Me.sampleField
            End Get
            Set
                Me.sampleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property file() As catalogProductDownloadableLinkFileEntity
            Get
                Return Me.fileField
            End Get
            Set
                Me.fileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property link_url() As String
            Get
                Return Me.link_urlField
            End Get
            Set
                Me.link_urlField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sample_url() As String
            Get
                Return Me.sample_urlField
            End Get
            Set
                Me.sample_urlField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sort_order() As Integer
            Get
                Return Me.sort_orderField
            End Get
            Set
                Me.sort_orderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with sort_order by name. It is ignored as XML and only controls whether sort_order
        ''' is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sort_orderSpecified() As Boolean
            Get
                Return Me.sort_orderFieldSpecified
            End Get
            Set
                Me.sort_orderFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sample part of a link-add request, made of a type string, an optional file object and a URL.
    ''' It is used only through catalogProductDownloadableLinkAddEntity.sample.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductDownloadableLinkAddSampleEntity
        
        Private typeField As String
        
        ''' <summary>
        ''' When this is Nothing, the file element is left out of the sample element.
        ''' </summary>
        Private fileField As catalogProductDownloadableLinkFileEntity
        
        Private urlField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property file() As catalogProductDownloadableLinkFileEntity
            Get
                Return Me.fileField
            End Get
            Set
                Me.fileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs one cart product with one gift message. Both members are object references, and each
    ''' is omitted from the XML when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class giftMessageAssociativeProductsEntity
        
        Private productField As shoppingCartProductEntity
        
        Private messageField As giftMessageEntity
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property product() As shoppingCartProductEntity
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property message() As giftMessageEntity
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies a product line for a shopping cart by id or SKU, with an optional quantity and
    ''' key/value option lists. Each list is serialized with complexObjectArray items, and the links
    ''' list carries plain strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartProductEntity
        
        ''' <summary>
        ''' product_id and sku are separate strings. This class does not require either one, or
        ''' check that they agree.
        ''' </summary>
        Private product_idField As String
        
        Private skuField As String
        
        ''' <summary>
        ''' qty is a Double, so fractional quantities can be expressed. It is sent only when
        ''' qtySpecified is True.
        ''' </summary>
        Private qtyField As Double
        
        ''' <summary>
        ''' Without this flag set, a qty of 0 and an unset qty are indistinguishable to the service,
        ''' because the element is omitted in both cases.
        ''' </summary>
        Private qtyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Options as key/value pairs. Each associativeEntity becomes one complexObjectArray
        ''' element under an options wrapper.
        ''' </summary>
        Private optionsField() As associativeEntity
        
        Private bundle_optionField() As associativeEntity
        
        ''' <summary>
        ''' bundle_option and bundle_option_qty are separate arrays. Nothing here links their
        ''' entries together; any pairing between them rests with the code that fills them.
        ''' </summary>
        Private bundle_option_qtyField() As associativeEntity
        
        ''' <summary>
        ''' links is a String array. Each string is written as a complexObjectArray element holding
        ''' only text.
        ''' </summary>
        Private linksField() As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property product_id() As String
            Get
                Return Me.product_idField
            End Get
            Set
                Me.product_idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sku() As String
            Get
                Return Me.skuField
            End Get
            Set
                Me.skuField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property qty() As Double
            Get
                Return Me.qtyField
            End Get
            Set
                Me.qtyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtySpecified() As Boolean
            Get
                Return Me.qtyFieldSpecified
            End Get
            Set
                Me.qtyFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property options() As associativeEntity()
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property bundle_option() As associativeEntity()
            Get
                Return Me.bundle_optionField
            End Get
            Set
                Me.bundle_optionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property bundle_option_qty() As associativeEntity()
            Get
                Return Me.bundle_option_qtyField
            End Get
            Set
                Me.bundle_option_qtyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the item type is String, each complexObjectArray element holds only text, not
        ''' nested key and value elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property links() As String()
            Get
                Return Me.linksField
            End Get
            Set
                Me.linksField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Generic key/value pair used by the option arrays and payment card-type lists. Both parts are
    ''' strings, and a Nothing part is omitted from its element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class associativeEntity
        
        Private keyField As String
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is named value, the same as the implicit parameter of every property
        ''' setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this Set, value refers to the setter's implicit parameter, not to the
                ' property of the same name. So the assignment stores the incoming string and does
                ' not read the property back.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Gift message text with sender and recipient as strings. It is used as the message of
    ''' giftMessageAssociativeProductsEntity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class giftMessageEntity
        
        Private fromField As String
        
        Private toField As String
        
        Private messageField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property from() As String
            Get
                Return Me.fromField
            End Get
            Set
                Me.fromField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets are needed because To is a reserved word in Visual Basic. The brackets are not
        ''' part of the name, so the XML element is still to.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [to]() As String
            Get
                Return Me.toField
            End Get
            Set
                Me.toField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of a gift-message call: an entity id, an optional Boolean result and an error string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class giftMessageResponse
        
        Private entityIdField As String
        
        ''' <summary>
        ''' A Boolean result alone cannot tell False apart from a missing element. Read
        ''' resultSpecified first; it is True only when the response contained result.
        ''' </summary>
        Private resultField As Boolean
        
        ''' <summary>
        ''' XmlSerializer sets this when the result element is present on read. When this object is
        ''' serialized, result is written only if this is True.
        ''' </summary>
        Private resultFieldSpecified As Boolean
        
        Private errorField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property entityId() As String
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property result() As Boolean
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property resultSpecified() As Boolean
            Get
                Return Me.resultFieldSpecified
            End Get
            Set
                Me.resultFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Error is a reserved word in Visual Basic, hence the brackets. The element name in the
        ''' XML remains error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [error]() As String
            Get
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Fields for updating a product tag. All three are strings, so base_popularity is passed as
    ''' text, not as a number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductTagUpdateEntity
        
        Private nameField As String
        
        Private statusField As String
        
        Private base_popularityField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property base_popularity() As String
            Get
                Return Me.base_popularityField
            End Get
            Set
                Me.base_popularityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Fields for adding a tag to a product for a customer in a store. Each id is a string, and
    ''' Nothing values are left out of the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductTagAddEntity
        
        Private tagField As String
        
        Private product_idField As String
        
        Private customer_idField As String
        
        Private storeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tag() As String
            Get
                Return Me.tagField
            End Get
            Set
                Me.tagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property product_id() As String
            Get
                Return Me.product_idField
            End Get
            Set
                Me.product_idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property customer_id() As String
            Get
                Return Me.customer_idField
            End Get
            Set
                Me.customer_idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property store() As String
            Get
                Return Me.storeField
            End Get
            Set
                Me.storeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One payment method offered for a cart: a code, a title and an optional list of card types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartPaymentMethodResponseEntity
        
        Private codeField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' Card types as key/value pairs. A Nothing array means no cc_types element was present or
        ''' none is sent, and an empty array comes from an empty wrapper element.
        ''' </summary>
        Private cc_typesField() As associativeEntity
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property cc_types() As associativeEntity()
            Get
                Return Me.cc_typesField
            End Get
            Set
                Me.cc_typesField = value
            End Set
        End Property
    End Class
    
End Namespace
