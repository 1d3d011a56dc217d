' Describes one product attribute as an XML-serializable record in urn:Magento: text fields, a set
' of integer flags, and three nested arrays of associativeEntity, catalogAttributeOptionEntity and
' catalogProductAttributeFrontendLabelEntity items. Every property only reads or writes its
' private field, so all behaviour comes from the serializer attributes. Each integer flag is
' paired with a Boolean ...Specified property that XmlSerializer checks: the flag is written only
' when its partner is True. On reading, the partner is set True for each flag element present.
' Arrays are written as a wrapper element holding one complexObjectArray element per item.
Imports System.Xml.Serialization

Namespace magentoweb
''' <summary>
''' The class is bound to urn:Magento, while Form:=Unqualified on each member writes its child
''' element with no namespace. Changing either changes the XML names that XmlSerializer reads and
''' writes, so documents that matched before would no longer bind.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductAttributeEntity

    ''' <summary>
    ''' attribute_id is kept as text, so no numeric parsing happens here and whatever string is
    ''' received passes through unchanged.
    ''' </summary>
    Private attribute_idField As String

    Private attribute_codeField As String

    Private frontend_inputField As String

    Private scopeField As String

    ''' <summary>
    ''' default_value is also a plain string, and its content is not checked against frontend_input.
    ''' </summary>
    Private default_valueField As String

    ''' <summary>
    ''' Integer flag fields start at 0. Unless is_uniqueFieldSpecified is True, that 0 or any
    ''' assigned value is left out of the output.
    ''' </summary>
    Private is_uniqueField As Integer

    ''' <summary>
    ''' False by default, so a freshly built object omits is_unique entirely until the caller sets
    ''' is_uniqueSpecified.
    ''' </summary>
    Private is_uniqueFieldSpecified As Boolean

    Private is_requiredField As Integer

    Private is_requiredFieldSpecified As Boolean

    ''' <summary>
    ''' Nothing by default. A Nothing array produces no apply_to element, while an empty array
    ''' produces an empty apply_to wrapper.
    ''' </summary>
    Private apply_toField() As String

    Private is_configurableField As Integer

    Private is_configurableFieldSpecified As Boolean

    Private is_searchableField As Integer

    Private is_searchableFieldSpecified As Boolean

    Private is_visible_in_advanced_searchField As Integer

    Private is_visible_in_advanced_searchFieldSpecified As Boolean

    Private is_comparableField As Integer

    Private is_comparableFieldSpecified As Boolean

    Private is_used_for_promo_rulesField As Integer

    Private is_used_for_promo_rulesFieldSpecified As Boolean

    Private is_visible_on_frontField As Integer

    Private is_visible_on_frontFieldSpecified As Boolean

    Private used_in_product_listingField As Integer

    Private used_in_product_listingFieldSpecified As Boolean

    ''' <summary>
    ''' Array fields here are written in the same wrapper-and-item layout described at apply_to.
    ''' </summary>
    Private additional_fieldsField() As associativeEntity

    Private optionsField() As catalogAttributeOptionEntity

    Private frontend_labelField() As catalogProductAttributeFrontendLabelEntity

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property attribute_id() As String
        Get
            Return Me.attribute_idField
        End Get
        Set(ByVal value As String)
            Me.attribute_idField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property attribute_code() As String
        Get
            Return Me.attribute_codeField
        End Get
        Set(ByVal value As String)
            Me.attribute_codeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property frontend_input() As String
        Get
            Return Me.frontend_inputField
        End Get
        Set(ByVal value As String)
            Me.frontend_inputField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property scope() As String
        Get
            Return Me.scopeField
        End Get
        Set(ByVal value As String)
            Me.scopeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property default_value() As String
        Get
            Return Me.default_valueField
        End Get
        Set(ByVal value As String)
            Me.default_valueField = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: setting is_unique = 1 alone sends nothing for it. Setting is_unique = 1
    ''' together with is_uniqueSpecified = True writes &lt;is_unique&gt;1&lt;/is_unique&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property is_unique() As Integer
        Get
            Return Me.is_uniqueField
        End Get
        Set(ByVal value As Integer)
            Me.is_uniqueField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML, yet the serializer still finds it by the name
    ''' is_unique plus Specified. Renaming either property breaks the pairing, and the value is then
    ''' always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property is_uniqueSpecified() As Boolean
        Get
            Return Me.is_uniqueFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.is_uniqueFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing as is_unique: the value reaches the XML only when is_requiredSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property is_required() As Integer
        Get
            Return Me.is_requiredField
        End Get
        Set(ByVal value As Integer)
            Me.is_requiredField = value
        End Set
    End Property

    ''' <summary>
    ''' After deserialization, False here means no is_required element was present. is_required then
    ''' holds its default 0, not a received 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property is_requiredSpecified() As Boolean
        Get
            Return Me.is_requiredFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.is_requiredFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: apply_to = {"x", "y"} is written as an apply_to element containing two
    ''' complexObjectArray elements with the texts x and y. IsNullable:=False means Nothing entries
    ''' are skipped rather than written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property apply_to() As String()
        Get
            Return Me.apply_toField
        End Get
        Set(ByVal value As String())
            Me.apply_toField = value
        End Set
    End Property

    ''' <summary>
    ''' Paired with is_configurableSpecified. Assign the value and set that flag together, or the
    ''' value is not sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property is_configurable() As Integer
        Get
            Return Me.is_configurableField
        End Get
        Set(ByVal value As Integer)
            Me.is_configurableField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property is_configurableSpecified() As Boolean
        Get
            Return Me.is_configurableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.is_configurableFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' is_searchable follows the same rule: it is written only when is_searchableSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property is_searchable() As Integer
        Get
            Return Me.is_searchableField
        End Get
        Set(ByVal value As Integer)
            Me.is_searchableField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property is_searchableSpecified() As Boolean
        Get
            Return Me.is_searchableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.is_searchableFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property is_visible_in_advanced_search() As Integer
        Get
            Return Me.is_visible_in_advanced_searchField
        End Get
        Set(ByVal value As Integer)
            Me.is_visible_in_advanced_searchField = value
        End Set
    End Property

    ''' <summary>
    ''' On reading, this flag becomes True only if the document contained an
    ''' is_visible_in_advanced_search element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property is_visible_in_advanced_searchSpecified() As Boolean
        Get
            Return Me.is_visible_in_advanced_searchFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.is_visible_in_advanced_searchFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property is_comparable() As Integer
        Get
            Return Me.is_comparableField
        End Get
        Set(ByVal value As Integer)
            Me.is_comparableField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property is_comparableSpecified() As Boolean
        Get
            Return Me.is_comparableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.is_comparableFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' is_used_for_promo_rules is sent only when is_used_for_promo_rulesSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property is_used_for_promo_rules() As Integer
        Get
            Return Me.is_used_for_promo_rulesField
        End Get
        Set(ByVal value As Integer)
            Me.is_used_for_promo_rulesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property is_used_for_promo_rulesSpecified() As Boolean
        Get
            Return Me.is_used_for_promo_rulesFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.is_used_for_promo_rulesFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property is_visible_on_front() As Integer
        Get
            Return Me.is_visible_on_frontField
        End Get
        Set(ByVal value As Integer)
            Me.is_visible_on_frontField = value
        End Set
    End Property

    ''' <summary>
    ''' False here drops is_visible_on_front from the output, whatever integer it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property is_visible_on_frontSpecified() As Boolean
        Get
            Return Me.is_visible_on_frontFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.is_visible_on_frontFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property used_in_product_listing() As Integer
        Get
            Return Me.used_in_product_listingField
        End Get
        Set(ByVal value As Integer)
            Me.used_in_product_listingField = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the flag pairs: used_in_product_listing is dropped from the output whenever this is
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property used_in_product_listingSpecified() As Boolean
        Get
            Return Me.used_in_product_listingFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.used_in_product_listingFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Each associativeEntity item becomes one complexObjectArray element inside an
    ''' additional_fields wrapper. All three arrays share that item name, so their items are told
    ''' apart only by the wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property additional_fields() As associativeEntity()
        Get
            Return Me.additional_fieldsField
        End Get
        Set(ByVal value As associativeEntity())
            Me.additional_fieldsField = value
        End Set
    End Property

    ''' <summary>
    ''' Options read from the XML arrive here as catalogAttributeOptionEntity records, in document
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property options() As catalogAttributeOptionEntity()
        Get
            Return Me.optionsField
        End Get
        Set(ByVal value As catalogAttributeOptionEntity())
            Me.optionsField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper-and-item layout as options. A missing frontend_label element leaves this
    ''' Nothing, so indexing it without a check throws a NullReferenceException.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property frontend_label() As catalogProductAttributeFrontendLabelEntity()
        Get
            Return Me.frontend_labelField
        End Get
        Set(ByVal value As catalogProductAttributeFrontendLabelEntity())
            Me.frontend_labelField = value
        End Set
    End Property
End Class
End Namespace
