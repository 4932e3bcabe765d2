' Defines the request objects that XmlSerializer turns into SOAP body elements for a web service
' covering seller listings, transactions, shopping carts, similar items, customer content, lists
' and item lookup. Each class holds one operation's parameters as public properties over private
' backing fields, with no logic of its own. The caller fills an instance, and the serializer walks
' its public properties to write child elements qualified by the service namespace URI given in
' each XmlType attribute. Reference-type properties left as Nothing produce no element. Enum and
' Boolean properties are written only when their paired ...Specified flag is True, and cart
' requests nest item and metadata classes that appear only inside their parent's elements.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.AmazonECS2009

Namespace Amazon02
    
    ''' <summary>
    ''' Parameters for a seller listing search. XmlType puts the type, and so its child elements, in
    ''' the service namespace URI. Serializable also allows runtime binary serialization of
    ''' instances. DebuggerStepThrough makes the debugger step over the trivial accessors. The same
    ''' set of class attributes repeats on every request class below, so the notes here apply to
    ''' them as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class SellerListingSearchRequest
        
        ''' <summary>
        ''' When Keywords is left Nothing, XmlSerializer writes no Keywords element at all. An empty
        ''' string is different: it still writes an empty Keywords element. Callers that mean "not
        ''' given" must therefore leave the value as Nothing.
        ''' </summary>
        Private keywordsField As String
        
        ''' <summary>
        ''' Held as String rather than Integer because XmlSerializer maps the XML Schema integer
        ''' family, which is unbounded, to String. The text is written out exactly as the caller set
        ''' it.
        ''' </summary>
        Private listingPageField As String
        
        ''' <summary>
        ''' An enum is a value type and always has a value, so on its own it cannot express
        ''' "absent". Whether it is written is decided by offerStatusFieldSpecified, not by this
        ''' field.
        ''' </summary>
        Private offerStatusField As SellerListingSearchRequestOfferStatus
        
        ''' <summary>
        ''' Starts False, so a fresh request omits OfferStatus even after OfferStatus has been
        ''' assigned. When a response is read back, the serializer sets this flag to True if it
        ''' finds the element.
        ''' </summary>
        Private offerStatusFieldSpecified As Boolean
        
        Private responseGroupField() As String
        
        Private sellerIdField As String
        
        Private sortField As String
        
        Private titleField As String
        
        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set
                Me.keywordsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType positiveInteger means the text should be decimal digits for a value of 1 or
        ''' more, for example "1" for the first page. The property is a String, so nothing in this
        ''' class rejects "0", "-1" or non-numeric text before it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ListingPage() As String
            Get
                Return Me.listingPageField
            End Get
            Set
                Me.listingPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting OfferStatus alone changes nothing in the XML. OfferStatusSpecified must also be
        ''' set to True.
        ''' </summary>
        Public Property OfferStatus() As SellerListingSearchRequestOfferStatus
            Get
                Return Me.offerStatusField
            End Get
            Set
                Me.offerStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it through the
        ''' ...Specified naming convention and uses it to decide whether to write OfferStatus. For
        ''' example, OfferStatus set with this flag False sends no OfferStatus element, while the
        ''' same value with this flag True sends one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OfferStatusSpecified() As Boolean
            Get
                Return Me.offerStatusFieldSpecified
            End Get
            Set
                Me.offerStatusFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each entry as its own ResponseGroup element directly under
        ''' the request, with no wrapper. For example, {"a","b"} produces two sibling ResponseGroup
        ''' elements. A Nothing or empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sort is a free string rather than an enum, so any text passes through unchanged and it
        ''' needs no Specified flag. A value of Nothing is enough to omit it.
        ''' </summary>
        Public Property Sort() As String
            Get
                Return Me.sortField
            End Get
            Set
                Me.sortField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for a transaction lookup. The request carries only two repeating string lists and
    ''' no scalar fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class TransactionLookupRequest
        
        Private responseGroupField() As String
        
        ''' <summary>
        ''' Several transaction ids may be sent in one request. Each array entry is serialized as a
        ''' separate TransactionId element.
        ''' </summary>
        Private transactionIdField() As String
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with ResponseGroup, the attribute flattens the array into repeated TransactionId
        ''' siblings with no enclosing list element. A Nothing entry inside the array is skipped
        ''' rather than written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TransactionId")>  _
        Public Property TransactionId() As String()
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for clearing a cart. The cart is addressed by CartId together with HMAC, and the
    ''' same pair appears on the get, modify and add requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class CartClearRequest
        
        Private cartIdField As String
        
        ''' <summary>
        ''' The HMAC value is stored and sent as an opaque string. No hashing or checking happens in
        ''' this class, so the caller must supply the exact text to send with CartId.
        ''' </summary>
        Private hMACField As String
        
        ''' <summary>
        ''' MergeCart is typed String, not Boolean, so whatever text the caller sets is written
        ''' verbatim. Because it is a reference type, leaving it Nothing omits it without any
        ''' Specified flag.
        ''' </summary>
        Private mergeCartField As String
        
        Private responseGroupField() As String
        
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for changing items already in a cart. It combines the CartId and HMAC addressing
    ''' of the clear request with a list of per-item changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class CartModifyRequest
        
        Private cartIdField As String
        
        Private hMACField As String
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' Holds the per-item changes. Each entry is written as one Item element inside the Items
        ''' wrapper described on the Items property.
        ''' </summary>
        Private itemsField() As CartModifyRequestItem
        
        Private responseGroupField() As String
        
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem, with no XmlElement, gives a wrapper: an Items element with one Item child
        ''' per entry. Two entries give one Items element holding two Item elements. An empty array
        ''' writes an empty Items element, while Nothing writes no Items element. IsNullable False
        ''' means a Nothing entry is left out instead of being written as a nil Item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartModifyRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AnonymousType True means this class has no named type in the schema. It describes only the
    ''' inline content of an Item inside CartModifyRequest's Items, and it is never a request on its
    ''' own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CartModifyRequestItem
        
        ''' <summary>
        ''' Like the other enum fields, Action is written only when actionFieldSpecified is True. An
        ''' item built without setting that flag therefore sends no Action element.
        ''' </summary>
        Private actionField As CartModifyRequestItemAction
        
        Private actionFieldSpecified As Boolean
        
        Private cartItemIdField As String
        
        Private quantityField As String
        
        Public Property Action() As CartModifyRequestItemAction
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True alongside Action for the action to reach the XML. Otherwise the Item
        ''' carries only CartItemId and Quantity, if those are set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActionSpecified() As Boolean
            Get
                Return Me.actionFieldSpecified
            End Get
            Set
                Me.actionFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String, so leaving CartItemId as Nothing omits it from the Item element. Nothing here
        ''' requires it to be filled in.
        ''' </summary>
        Public Property CartItemId() As String
            Get
                Return Me.cartItemIdField
            End Get
            Set
                Me.cartItemIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger allows "0", unlike the positiveInteger quantities on the create and
        ''' add items. The string is sent as given, and no numeric check is made here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for creating a cart. Unlike the other cart requests it has no CartId or HMAC,
    ''' since no cart exists yet. It carries only MergeCart, the items to put in the cart, and
    ''' response groups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class CartCreateRequest
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' Entries use CartCreateRequestItem, a type separate from the add and modify item types,
        ''' so changes to one do not affect the others.
        ''' </summary>
        Private itemsField() As CartCreateRequestItem
        
        Private responseGroupField() As String
        
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized the same way as CartModifyRequest.Items: an Items wrapper holding one Item
        ''' element per non-Nothing entry. An empty array still writes the empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartCreateRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline content of one Item in a create request. ASIN, OfferListingId and ListItemId are all
    ''' optional strings, and the class does not enforce which of them is filled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CartCreateRequestItem
        
        Private aSINField As String
        
        Private offerListingIdField As String
        
        ''' <summary>
        ''' Stored as text because of the positiveInteger mapping on the Quantity property below.
        ''' </summary>
        Private quantityField As String
        
        Private associateTagField As String
        
        Private listItemIdField As String
        
        Private metaDataField() As CartCreateRequestItemMetaData
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property OfferListingId() As String
            Get
                Return Me.offerListingIdField
            End Get
            Set
                Me.offerListingIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' positiveInteger means the quantity should be "1" or more. For example, "3" is written as
        ''' 3, but "0" is sent unchanged too, because the property is a plain String with no range
        ''' check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item carries its own optional AssociateTag string. When it is Nothing, the Item has
        ''' no AssociateTag element.
        ''' </summary>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property ListItemId() As String
            Get
                Return Me.listItemIdField
            End Get
            Set
                Me.listItemIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike Items, MetaData uses XmlElement, so its entries are written as repeated MetaData
        ''' elements directly inside the Item, with no wrapper. For example, two pairs produce two
        ''' MetaData children each holding Key and Value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MetaData")>  _
        Public Property MetaData() As CartCreateRequestItemMetaData()
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A key and value pair attached to a create item. Either member left as Nothing is simply
    ''' omitted from that MetaData element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CartCreateRequestItemMetaData
        
        Private keyField As String
        
        Private valueField As String
        
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for adding items to an existing cart. It has the same shape as CartModifyRequest,
    ''' CartId, HMAC, MergeCart, Items and ResponseGroup, but its items are CartAddRequestItem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class CartAddRequest
        
        Private cartIdField As String
        
        Private hMACField As String
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' Each entry becomes an Item element under the Items wrapper, using the add item layout
        ''' rather than the modify layout.
        ''' </summary>
        Private itemsField() As CartAddRequestItem
        
        Private responseGroupField() As String
        
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same wrapper rules as the other Items properties apply: Nothing omits the wrapper,
        ''' an empty array writes it empty, and Nothing entries are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartAddRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline Item content for an add request. Its members mirror CartCreateRequestItem one for
    ''' one, but it is a distinct type bound to CartAddRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CartAddRequestItem
        
        Private aSINField As String
        
        Private offerListingIdField As String
        
        Private quantityField As String
        
        Private associateTagField As String
        
        Private listItemIdField As String
        
        Private metaDataField() As CartAddRequestItemMetaData
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property OfferListingId() As String
            Get
                Return Me.offerListingIdField
            End Get
            Set
                Me.offerListingIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same positiveInteger rule as the create item applies. "1" and above fit the schema
        ''' type, and the string is not checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property ListItemId() As String
            Get
                Return Me.listItemIdField
            End Get
            Set
                Me.listItemIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened into repeated MetaData elements inside the Item, exactly as on
        ''' CartCreateRequestItem.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MetaData")>  _
        Public Property MetaData() As CartAddRequestItemMetaData()
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A key and value pair for an add item, serialized like CartCreateRequestItemMetaData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class CartAddRequestItemMetaData
        
        Private keyField As String
        
        Private valueField As String
        
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for reading a cart. It has the same four members as CartClearRequest: CartId,
    ''' HMAC, MergeCart and ResponseGroup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class CartGetRequest
        
        Private cartIdField As String
        
        Private hMACField As String
        
        Private mergeCartField As String
        
        Private responseGroupField() As String
        
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set
                Me.mergeCartField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for a similar-items lookup. It has three enum members, each gated by its own
    ''' Specified flag, plus string and string-array filters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class SimilarityLookupRequest
        
        ''' <summary>
        ''' This field and conditionFieldSpecified work as a pair. Condition is written only when
        ''' the flag is True, so a value of the enum's default is not sent unless asked for.
        ''' </summary>
        Private conditionField As Condition
        
        Private conditionFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same pattern applies here: DeliveryMethod is written only while
        ''' deliveryMethodFieldSpecified is True.
        ''' </summary>
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ids to find similar items for. More than one may be given.
        ''' </summary>
        Private itemIdField() As String
        
        Private iSPUPostalCodeField As String
        
        Private merchantIdField As String
        
        Private responseGroupField() As String
        
        Private reviewSortField As String
        
        ''' <summary>
        ''' The similarity type enum, gated by similarityTypeFieldSpecified like the other enums in
        ''' this class.
        ''' </summary>
        Private similarityTypeField As SimilarityLookupRequestSimilarityType
        
        Private similarityTypeFieldSpecified As Boolean
        
        Public Property Condition() As Condition
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConditionSpecified() As Boolean
            Get
                Return Me.conditionFieldSpecified
            End Get
            Set
                Me.conditionFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As DeliveryMethod
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryMethodSpecified() As Boolean
            Get
                Return Me.deliveryMethodFieldSpecified
            End Get
            Set
                Me.deliveryMethodFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as repeated ItemId siblings with no wrapper. For example, three ids give three
        ''' ItemId elements, and Nothing gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemId")>  _
        Public Property ItemId() As String()
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
        
        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set
                Me.iSPUPostalCodeField = value
            End Set
        End Property
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        Public Property ReviewSort() As String
            Get
                Return Me.reviewSortField
            End Get
            Set
                Me.reviewSortField = value
            End Set
        End Property
        
        Public Property SimilarityType() As SimilarityLookupRequestSimilarityType
            Get
                Return Me.similarityTypeField
            End Get
            Set
                Me.similarityTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False. Unless it is set, SimilarityType is left out even if it holds a
        ''' non-default value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SimilarityTypeSpecified() As Boolean
            Get
                Return Me.similarityTypeFieldSpecified
            End Get
            Set
                Me.similarityTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for looking up one customer's content. It has three paging values typed as
    ''' positiveInteger strings and a free-form tag sort.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class CustomerContentLookupRequest
        
        Private customerIdField As String
        
        Private responseGroupField() As String
        
        Private reviewPageField As String
        
        Private tagPageField As String
        
        Private tagsPerPageField As String
        
        Private tagSortField As String
        
        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Page numbers start at "1" under positiveInteger. Nothing is checked in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ReviewPage() As String
            Get
                Return Me.reviewPageField
            End Get
            Set
                Me.reviewPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' TagPage follows the same text-only positiveInteger rule as ReviewPage.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property TagPage() As String
            Get
                Return Me.tagPageField
            End Get
            Set
                Me.tagPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The number of tags per page is also a positiveInteger string, so "0" falls outside the
        ''' schema type but would still be sent as written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property TagsPerPage() As String
            Get
                Return Me.tagsPerPageField
            End Get
            Set
                Me.tagsPerPageField = value
            End Set
        End Property
        
        Public Property TagSort() As String
            Get
                Return Me.tagSortField
            End Get
            Set
                Me.tagSortField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for searching customer content by email or name, with paging through
    ''' CustomerPage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class CustomerContentSearchRequest
        
        ''' <summary>
        ''' A positiveInteger string, so "1" is the first page. The value is not parsed here.
        ''' </summary>
        Private customerPageField As String
        
        ''' <summary>
        ''' Email and Name are sent verbatim when set. When both are Nothing, neither element
        ''' appears, and this class does not require either one.
        ''' </summary>
        Private emailField As String
        
        Private nameField As String
        
        Private responseGroupField() As String
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property CustomerPage() As String
            Get
                Return Me.customerPageField
            End Get
            Set
                Me.customerPageField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for a list lookup. It has the most Specified pairs in this set: three enums and
    ''' two Booleans, each omitted until its flag is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class ListLookupRequest
        
        Private conditionField As Condition
        
        Private conditionFieldSpecified As Boolean
        
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        Private iSPUPostalCodeField As String
        
        Private listIdField As String
        
        ''' <summary>
        ''' The list type enum, gated by listTypeFieldSpecified. Contrast ListSearchRequest, whose
        ''' ListType has no such flag.
        ''' </summary>
        Private listTypeField As ListLookupRequestListType
        
        Private listTypeFieldSpecified As Boolean
        
        Private merchantIdField As String
        
        Private productGroupField As String
        
        Private productPageField As String
        
        Private responseGroupField() As String
        
        Private reviewSortField As String
        
        Private sortField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, and False is a real value, so it could not mean "not given"
        ''' on its own. The companion flag decides whether the element appears.
        ''' </summary>
        Private isOmitPurchasedItemsField As Boolean
        
        ''' <summary>
        ''' While this flag is False, IsOmitPurchasedItems is never written and the service sees no
        ''' preference. With the flag True, the element is written as "true" or "false" following
        ''' the Boolean.
        ''' </summary>
        Private isOmitPurchasedItemsFieldSpecified As Boolean
        
        Private isIncludeUniversalField As Boolean
        
        Private isIncludeUniversalFieldSpecified As Boolean
        
        Public Property Condition() As Condition
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConditionSpecified() As Boolean
            Get
                Return Me.conditionFieldSpecified
            End Get
            Set
                Me.conditionFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As DeliveryMethod
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryMethodSpecified() As Boolean
            Get
                Return Me.deliveryMethodFieldSpecified
            End Get
            Set
                Me.deliveryMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set
                Me.iSPUPostalCodeField = value
            End Set
        End Property
        
        Public Property ListId() As String
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property
        
        Public Property ListType() As ListLookupRequestListType
            Get
                Return Me.listTypeField
            End Get
            Set
                Me.listTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ListTypeSpecified() As Boolean
            Get
                Return Me.listTypeFieldSpecified
            End Get
            Set
                Me.listTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        Public Property ProductGroup() As String
            Get
                Return Me.productGroupField
            End Get
            Set
                Me.productGroupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ProductPage is a positiveInteger string with the same unchecked range as the other page
        ''' fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ProductPage() As String
            Get
                Return Me.productPageField
            End Get
            Set
                Me.productPageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        Public Property ReviewSort() As String
            Get
                Return Me.reviewSortField
            End Get
            Set
                Me.reviewSortField = value
            End Set
        End Property
        
        Public Property Sort() As String
            Get
                Return Me.sortField
            End Get
            Set
                Me.sortField = value
            End Set
        End Property
        
        Public Property IsOmitPurchasedItems() As Boolean
            Get
                Return Me.isOmitPurchasedItemsField
            End Get
            Set
                Me.isOmitPurchasedItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, IsOmitPurchasedItems = False with this flag True sends an explicit false
        ''' element, while the same False with this flag False sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsOmitPurchasedItemsSpecified() As Boolean
            Get
                Return Me.isOmitPurchasedItemsFieldSpecified
            End Get
            Set
                Me.isOmitPurchasedItemsFieldSpecified = value
            End Set
        End Property
        
        Public Property IsIncludeUniversal() As Boolean
            Get
                Return Me.isIncludeUniversalField
            End Get
            Set
                Me.isIncludeUniversalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gates IsIncludeUniversal the same way. Both Boolean flags must be set separately, since
        ''' neither implies the other.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsIncludeUniversalSpecified() As Boolean
            Get
                Return Me.isIncludeUniversalFieldSpecified
            End Get
            Set
                Me.isIncludeUniversalFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for a list search by owner details such as name, email, city and state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class ListSearchRequest
        
        Private cityField As String
        
        Private emailField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private listPageField As String
        
        ''' <summary>
        ''' Unlike the other enum members in this file, this one has no Specified companion.
        ''' XmlSerializer therefore always writes ListType, even when it was never assigned, in
        ''' which case the enum's default value is sent.
        ''' </summary>
        Private listTypeField As ListSearchRequestListType
        
        Private nameField As String
        
        Private responseGroupField() As String
        
        Private stateField As String
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another positiveInteger paging string with the same unchecked range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ListPage() As String
            Get
                Return Me.listPageField
            End Get
            Set
                Me.listPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Since the ListType element is always written, assign this before sending to control what
        ''' the service receives.
        ''' </summary>
        Public Property ListType() As ListSearchRequestListType
            Get
                Return Me.listTypeField
            End Get
            Set
                Me.listTypeField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for an item lookup, the widest request here. It has three gated enums, several
    ''' paging strings, and three repeating string lists: ItemId, ResponseGroup and
    ''' RelationshipType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class ItemLookupRequest
        
        Private conditionField As Condition
        
        Private conditionFieldSpecified As Boolean
        
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as a plain string with no date DataType. The text goes out exactly as set, with no
        ''' date formatting applied by the serializer.
        ''' </summary>
        Private futureLaunchDateField As String
        
        ''' <summary>
        ''' The id type enum, written only while idTypeFieldSpecified is True. Leaving the flag
        ''' False sends the ItemId values with no IdType element.
        ''' </summary>
        Private idTypeField As ItemLookupRequestIdType
        
        Private idTypeFieldSpecified As Boolean
        
        Private iSPUPostalCodeField As String
        
        Private merchantIdField As String
        
        Private offerPageField As String
        
        ''' <summary>
        ''' The ids to look up. Each entry becomes its own ItemId element.
        ''' </summary>
        Private itemIdField() As String
        
        Private responseGroupField() As String
        
        Private reviewPageField As String
        
        Private reviewSortField As String
        
        Private searchIndexField As String
        
        Private searchInsideKeywordsField As String
        
        Private tagPageField As String
        
        Private tagsPerPageField As String
        
        Private tagSortField As String
        
        Private variationPageField As String
        
        Private relatedItemPageField As String
        
        Private relationshipTypeField() As String
        
        Public Property Condition() As Condition
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConditionSpecified() As Boolean
            Get
                Return Me.conditionFieldSpecified
            End Get
            Set
                Me.conditionFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As DeliveryMethod
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryMethodSpecified() As Boolean
            Get
                Return Me.deliveryMethodFieldSpecified
            End Get
            Set
                Me.deliveryMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property FutureLaunchDate() As String
            Get
                Return Me.futureLaunchDateField
            End Get
            Set
                Me.futureLaunchDateField = value
            End Set
        End Property
        
        Public Property IdType() As ItemLookupRequestIdType
            Get
                Return Me.idTypeField
            End Get
            Set
                Me.idTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IdTypeSpecified() As Boolean
            Get
                Return Me.idTypeFieldSpecified
            End Get
            Set
                Me.idTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set
                Me.iSPUPostalCodeField = value
            End Set
        End Property
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' OfferPage is a positiveInteger string, so "1" or above fits the schema type. It is not
        ''' validated here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property OfferPage() As String
            Get
                Return Me.offerPageField
            End Get
            Set
                Me.offerPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened into repeated ItemId siblings. A Nothing or empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemId")>  _
        Public Property ItemId() As String()
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ReviewPage() As String
            Get
                Return Me.reviewPageField
            End Get
            Set
                Me.reviewPageField = value
            End Set
        End Property
        
        Public Property ReviewSort() As String
            Get
                Return Me.reviewSortField
            End Get
            Set
                Me.reviewSortField = value
            End Set
        End Property
        
        Public Property SearchIndex() As String
            Get
                Return Me.searchIndexField
            End Get
            Set
                Me.searchIndexField = value
            End Set
        End Property
        
        Public Property SearchInsideKeywords() As String
            Get
                Return Me.searchInsideKeywordsField
            End Get
            Set
                Me.searchInsideKeywordsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property TagPage() As String
            Get
                Return Me.tagPageField
            End Get
            Set
                Me.tagPageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property TagsPerPage() As String
            Get
                Return Me.tagsPerPageField
            End Get
            Set
                Me.tagsPerPageField = value
            End Set
        End Property
        
        Public Property TagSort() As String
            Get
                Return Me.tagSortField
            End Get
            Set
                Me.tagSortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other page members, VariationPage has no positiveInteger DataType, so it is
        ''' written as ordinary string text.
        ''' </summary>
        Public Property VariationPage() As String
            Get
                Return Me.variationPageField
            End Get
            Set
                Me.variationPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like VariationPage, RelatedItemPage has no integer DataType and passes through as plain
        ''' string text.
        ''' </summary>
        Public Property RelatedItemPage() As String
            Get
                Return Me.relatedItemPageField
            End Get
            Set
                Me.relatedItemPageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each relationship type in the array is written as its own RelationshipType element, with
        ''' no enclosing list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RelationshipType")>  _
        Public Property RelationshipType() As String()
            Get
                Return Me.relationshipTypeField
            End Get
            Set
                Me.relationshipTypeField = value
            End Set
        End Property
    End Class
    
End Namespace
