Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace magentoweb
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class filters
        
        ''' <summary>
        ''' Backing store for filter, starting as Nothing. While it stays Nothing, XmlSerializer
        ''' writes no filter element at all, because the array attribute leaves IsNullable at False.
        ''' </summary>
        Private filterField() As associativeEntity
        
        ''' <summary>
        ''' Backing store for complex_filter, separate from filterField. Both arrays can be set at
        ''' once, and each is written as its own wrapper element, filter first and then
        ''' complex_filter, in declaration order.
        ''' </summary>
        Private complex_filterField() As complexFilter
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property filter() As associativeEntity()
            Get
                ' Returns the stored array itself, not a copy, so changing an element after
                ' assignment changes what is serialized later.
                Return Me.filterField
            End Get
            Set
                ' Any array is accepted, including one that holds Nothing entries. Because the
                ' item attribute sets IsNullable to False, those entries are left out rather than
                ' written as nil elements, so three items with one Nothing produce two
                ' complexObjectArray elements.
                Me.filterField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property complex_filter() As complexFilter()
            Get
                ' On reading, a complex_filter wrapper with no children gives a zero-length array,
                ' while a missing wrapper leaves the property as Nothing.
                Return Me.complex_filterField
            End Get
            Set
                ' Each entry becomes a complexObjectArray element whose key and value children are
                ' written without a namespace prefix, as set by complexFilter's own attributes.
                Me.complex_filterField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class complexFilter
        
        ''' <summary>
        ''' The name of the field being filtered. As an unqualified element it appears as key with
        ''' no namespace, even though the type belongs to urn:Magento.
        ''' </summary>
        Private keyField As String
        
        ''' <summary>
        ''' The condition for key, held as a nested associativeEntity, so one complex filter carries
        ''' exactly one key and one entity. Left as Nothing, no value element is written.
        ''' </summary>
        Private valueField As associativeEntity
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property key() As String
            Get
                ' No check is made: an empty key is written as an empty element, and a Nothing key
                ' produces no key element at all.
                Return Me.keyField
            End Get
            Set
                ' Both accessors are needed, since XmlSerializer fills a non-collection property
                ' only through its setter when reading a response.
                Me.keyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property value() As associativeEntity
            Get
                ' Returns the nested entity by reference, so editing it after assignment changes
                ' the outgoing request.
                Return Me.valueField
            End Get
            Set
                ' Inside this setter the bare word value is the incoming argument, not the
                ' property of the same name, so this line stores the new entity instead of reading
                ' the old one.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderListEntity
        
        ''' <summary>
        ''' Order number as text. Only the five elements declared in this class are filled from a
        ''' list entry; XmlSerializer skips any other child elements of the entry.
        ''' </summary>
        Private increment_idField As String
        
        ''' <summary>
        ''' Creation time kept as the raw string from the response, not a Date, so no time-zone or
        ''' culture conversion happens here; parsing is left to whoever reads it.
        ''' </summary>
        Private created_atField As String
        
        ''' <summary>
        ''' Status text exactly as sent; no enumeration limits its values, so comparisons against it
        ''' are plain string comparisons.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' An amount kept as text; for example "25.0000" stays that string. Turning it into a
        ''' number needs an invariant-culture parse, because a comma-decimal culture would read the
        ''' point differently.
        ''' </summary>
        Private total_invoicedField As String
        
        ''' <summary>
        ''' A quantity, also kept as text, so a fractional value such as "2.5000" survives unchanged
        ''' instead of being forced into an Integer.
        ''' </summary>
        Private total_qty_orderedField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property increment_id() As String
            Get
                ' Nothing when the response entry had no increment_id element, since the field is
                ' never given a default.
                Return Me.increment_idField
            End Get
            Set
                ' XmlSerializer calls this while reading a response. The class's
                ' DebuggerStepThrough attribute makes the debugger step over it.
                Me.increment_idField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property created_at() As String
            Get
                ' Returns the text unchanged, so two entries with the same moment written in
                ' different formats would not be equal as strings.
                Return Me.created_atField
            End Get
            Set
                ' Whatever string arrives is stored, including an empty one; no date check happens
                ' on assignment.
                Me.created_atField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property status() As String
            Get
                ' Nothing when the entry carried no status element, which callers must allow for
                ' before comparing text.
                Return Me.statusField
            End Get
            Set
                ' Accepts any string, so a status not known to the caller is stored the same way
                ' as a known one.
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property total_invoiced() As String
            Get
                ' Nothing when the element was missing, and "" when it was present but empty; an
                ' invariant-culture parse of either fails.
                Return Me.total_invoicedField
            End Get
            Set
                ' No range or format check; a negative or malformed amount is kept as given.
                Me.total_invoicedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property total_qty_ordered() As String
            Get
                ' Returns the quantity text exactly as received; summing quantities across orders
                ' needs a conversion first.
                Return Me.total_qty_orderedField
            End Get
            Set
                ' Stores any text; an empty element deserializes to "" rather than Nothing.
                Me.total_qty_orderedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderEntity
        
        ''' <summary>
        ''' Delivery address. It is left as Nothing when the response has no shipping_address
        ''' element, so readers must check it before touching its fields.
        ''' </summary>
        Private shipping_addressField As salesOrderAddressEntity
        
        ''' <summary>
        ''' Same salesOrderAddressEntity type as shipping_address, so both addresses expose
        ''' identical fields and one mapping can serve either.
        ''' </summary>
        Private billing_addressField As salesOrderAddressEntity
        
        ''' <summary>
        ''' Line items, read from a wrapper holding one complexObjectArray element per item.
        ''' </summary>
        Private itemsField() As salesOrderItemEntity
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property shipping_address() As salesOrderAddressEntity
            Get
                ' Returns the address object by reference; changing its fields changes this
                ' order's data directly.
                Return Me.shipping_addressField
            End Get
            Set
                ' Setting Nothing removes the element from any later serialization of the order.
                Me.shipping_addressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property billing_address() As salesOrderAddressEntity
            Get
                ' Nothing when the response carried no billing_address element, independent of
                ' whether a shipping address arrived.
                Return Me.billing_addressField
            End Get
            Set
                ' No check ties the billing address to the shipping address; the two are set and
                ' read separately.
                Me.billing_addressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property items() As salesOrderItemEntity()
            Get
                ' Zero-length when the response sent an empty items wrapper, and Nothing when the
                ' wrapper was missing entirely, so loops over it need a Nothing check.
                Return Me.itemsField
            End Get
            Set
                ' Because the item attribute sets IsNullable to False, Nothing entries in an
                ' assigned array are skipped when written.
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderAddressEntity
        
        ''' <summary>
        ''' Given name, stored separately from the family name; joining the two into one recipient
        ''' line is left to the caller.
        ''' </summary>
        Private firstnameField As String
        
        ''' <summary>
        ''' Family name. Either name part can be Nothing independently when its element is absent.
        ''' </summary>
        Private lastnameField As String
        
        ''' <summary>
        ''' Company name text, Nothing for an address that did not include one.
        ''' </summary>
        Private companyField As String
        
        ''' <summary>
        ''' The street is a single string, however many lines the address has; no splitting into
        ''' separate lines happens in this class.
        ''' </summary>
        Private streetField As String
        
        ''' <summary>
        ''' City text as received.
        ''' </summary>
        Private cityField As String
        
        ''' <summary>
        ''' Region kept as plain text, whatever form the response uses; no lookup against a region
        ''' list is done here.
        ''' </summary>
        Private regionField As String
        
        ''' <summary>
        ''' Postal code as text, so leading zeros survive; for example "02134" stays five characters
        ''' instead of becoming 2134.
        ''' </summary>
        Private postcodeField As String
        
        ''' <summary>
        ''' Country kept as text; no validation against a country list is done here.
        ''' </summary>
        Private country_idField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property firstname() As String
            Get
                ' Returns Nothing when the firstname element was absent, so concatenating it with
                ' lastname can leave a stray space.
                Return Me.firstnameField
            End Get
            Set
                ' Accepts any text, including an empty string from an empty element.
                Me.firstnameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property lastname() As String
            Get
                ' Nothing when no lastname element arrived.
                Return Me.lastnameField
            End Get
            Set
                ' Stored unchanged, with no trimming or case change.
                Me.lastnameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property company() As String
            Get
                ' Nothing for a private address without a company element.
                Return Me.companyField
            End Get
            Set
                ' Any text is kept as given.
                Me.companyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property street() As String
            Get
                ' Returns the whole street string; any line breaks inside it come through as
                ' received.
                Return Me.streetField
            End Get
            Set
                ' No length limit is applied here, so a long street passes through unchanged to
                ' whatever reads it.
                Me.streetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property city() As String
            Get
                ' Nothing when the element was absent.
                Return Me.cityField
            End Get
            Set
                ' Stored as received, with no case change.
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property region() As String
            Get
                ' Returned exactly as sent.
                Return Me.regionField
            End Get
            Set
                ' Any text is accepted; no region check is made.
                Me.regionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property postcode() As String
            Get
                ' Being a string, the code keeps letters and spaces as well as digits, as some
                ' postal systems need.
                Return Me.postcodeField
            End Get
            Set
                ' No format check, so an empty or malformed code is stored unchanged.
                Me.postcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property country_id() As String
            Get
                ' Returned unchanged; mapping it to a display name is left to callers.
                Return Me.country_idField
            End Get
            Set
                ' Any text is stored, with no length or format check.
                Me.country_idField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderItemEntity
        
        ''' <summary>
        ''' Line-item id as text, while orderItemIdQty.order_item_id is an Integer; moving an id
        ''' from here to there needs a parse, which fails on non-numeric text.
        ''' </summary>
        Private item_idField As String
        
        ''' <summary>
        ''' Stock code text as received.
        ''' </summary>
        Private skuField As String
        
        ''' <summary>
        ''' Product name text.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Row weight kept as text; adding weights for a package needs an invariant-culture
        ''' conversion first.
        ''' </summary>
        Private row_weightField As String
        
        ''' <summary>
        ''' Ordered quantity as text, so a fractional value stays exact as written.
        ''' </summary>
        Private qty_orderedField As String
        
        ''' <summary>
        ''' Row total as text, with no currency information attached in this class.
        ''' </summary>
        Private row_totalField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property item_id() As String
            Get
                ' Nothing when the item had no item_id element.
                Return Me.item_idField
            End Get
            Set
                ' Any text is accepted; no numeric check is done.
                Me.item_idField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sku() As String
            Get
                ' Nothing when no sku element arrived.
                Return Me.skuField
            End Get
            Set
                ' Stored unchanged, including any surrounding spaces.
                Me.skuField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                ' Returned exactly as sent.
                Return Me.nameField
            End Get
            Set
                ' The property named name does not clash here because the field behind it is
                ' nameField.
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property row_weight() As String
            Get
                ' Returns the raw text; "" and Nothing both mean no usable weight.
                Return Me.row_weightField
            End Get
            Set
                ' No unit is recorded alongside the value.
                Me.row_weightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property qty_ordered() As String
            Get
                ' Returned as received; convert it before comparing it with a numeric quantity.
                Return Me.qty_orderedField
            End Get
            Set
                ' Any text is stored, including a non-numeric one.
                Me.qty_orderedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property row_total() As String
            Get
                ' Returned unchanged.
                Return Me.row_totalField
            End Get
            Set
                ' No rounding or format check happens on assignment.
                Me.row_totalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class orderItemIdQty
        
        ''' <summary>
        ''' Being a value type, the id starts at 0. With no companion Specified property,
        ''' XmlSerializer writes it even when it was never set, sending 0.
        ''' </summary>
        Private order_item_idField As Integer
        
        ''' <summary>
        ''' Quantity as Double, written by XmlSerializer in invariant form, so 1.5 becomes "1.5" in
        ''' every culture. An unset quantity is sent as 0.
        ''' </summary>
        Private qtyField As Double
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property order_item_id() As Integer
            Get
                ' Returns 0 when the object was read from XML that had no order_item_id element.
                Return Me.order_item_idField
            End Get
            Set
                ' No check is made for zero or negative ids.
                Me.order_item_idField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property qty() As Double
            Get
                ' Returns 0 when no qty element was present on reading.
                Return Me.qtyField
            End Get
            Set
                ' No range check; negative or fractional quantities are stored as given.
                Me.qtyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class apiEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogAssignedProduct
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogAttributeEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogCategoryEntityCreate
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogCategoryEntityNoChildren
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogCategoryInfo
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogCategoryTree
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogInventoryStockItemEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogInventoryStockItemUpdateEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductAttributeEntityToCreate
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductAttributeEntityToUpdate
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductAttributeFrontendLabelEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductAttributeMediaCreateEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductAttributeMediaTypeEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductAttributeSetEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductCreateEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductCustomOptionToAdd
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductDownloadableLinkFileEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductDownloadableLinkListEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductImageEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductLinkAttributeEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductLinkEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductRequestAttributes
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductReturnEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductSpecialPriceReturnEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductTagInfoEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductTagListEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductTierPriceEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class catalogProductTypeEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class customerAddressEntityCreate
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class customerAddressEntityItem
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class customerCustomerEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class customerCustomerEntityToCreate
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class customerGroupEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class directoryCountryEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class directoryRegionEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class existsFaltureEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class magentoInfoEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderCreditmemoData
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderCreditmemoEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderInvoiceEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class salesOrderShipmentEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartCustomerAddressEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartCustomerEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartInfoEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartLicenseEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartPaymentMethodEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartShippingMethodEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class shoppingCartTotalsEntity
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class startSessionResponseParam
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento")>  _
    Public Class storeEntity
    End Class
    
End Namespace
