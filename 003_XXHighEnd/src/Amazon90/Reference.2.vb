' Defines the request and reply shapes that the .NET XML serializer converts to and from the
' message elements of a remote commerce web service. The requests cover cart add and get,
' similarity, customer content, list, item and browse node lookups and searches; the replies cover
' transaction items, help responses and the operation echo. Each class is a plain property bag
' whose setters store the value with no checks, so any validation falls to the caller or the
' remote side. The XML attributes decide the wire form: XmlIgnore'd Specified flags gate optional
' values, XmlElement on an array flattens it into repeated sibling elements, and XmlArrayItem
' wraps entries in a container element. The Price alias binds that one name to a single imported
' namespace, so TransactionItem's prices resolve there even with the other namespaces in scope.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Price = XXHighEnd.Amazon01.Price
Imports XXHighEnd.Amazon02
Imports XXHighEnd.AmazonECS2009


Namespace Amazon90
    
    ''' <summary>
    ''' One item line of a cart-add call. With AnonymousType the serializer treats it as a schema
    ''' type defined inline under its parent element, not as a global named type. Serializable also
    ''' allows runtime binary serialization. DebuggerStepThrough makes the debugger step over these
    ''' accessors, and the DesignerCategory value makes the IDE open the class as code rather than
    ''' in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class CartAddRequestItem
        
        ''' <summary>
        ''' When this string is Nothing the ASIN element is left out of the XML. An empty string
        ''' still writes an empty element, so "" and Nothing are not interchangeable on the wire.
        ''' </summary>
        Private aSINField As String
        
        ''' <summary>
        ''' Sent exactly as assigned. No check ties it to ASIN, so either, both or neither may be
        ''' set and all are serialized the same way.
        ''' </summary>
        Private offerListingIdField As String
        
        ''' <summary>
        ''' Held as text even though the schema type is a positive integer. Values such as "0", "-1"
        ''' or "abc" therefore pass the setter unchanged, and "3" is stored as those characters
        ''' rather than as a number.
        ''' </summary>
        Private quantityField As String
        
        ''' <summary>
        ''' Free text copied into the item element when not Nothing. Nothing in this class fills it
        ''' in from elsewhere.
        ''' </summary>
        Private associateTagField As String
        
        Private listItemIdField As String
        
        ''' <summary>
        ''' Key/value pairs attached to the item. Because the property carries an XmlElement name,
        ''' each entry becomes its own MetaData element directly under the item, with no wrapper
        ''' element.
        ''' </summary>
        Private metaDataField() As CartAddRequestItemMetaData
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                ' The setter assigns with no trimming or validation. Whitespace or an empty string
                ' is serialized exactly as given.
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
        ''' Declares the schema type positiveInteger, meaning 1 or more, while the CLR type stays
        ''' String. Nothing here parses the value, so "1" and "0" are stored alike.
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
        ''' A two-entry array yields two sibling MetaData elements, and Nothing yields none. The
        ''' setter keeps the caller's array reference, so edits made to that array after assignment
        ''' show up in the next serialization.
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
    ''' One Key/Value pair carried in CartAddRequestItem.MetaData. Both parts are free text, and
    ''' either may be Nothing, in which case only that child element is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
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
    ''' Request to fetch an existing cart. Unlike the item and metadata classes above, it is a named
    ''' schema type (no AnonymousType), so it can be referred to by name elsewhere in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartGetRequest
        
        ''' <summary>
        ''' Identifies the cart. Nothing checks its format or that it was set before serializing, so
        ''' a request with no CartId element can be produced.
        ''' </summary>
        Private cartIdField As String
        
        ''' <summary>
        ''' Stored verbatim. This class neither computes nor verifies the value; whatever string the
        ''' caller assigns is what gets written.
        ''' </summary>
        Private hMACField As String
        
        ''' <summary>
        ''' Typed as free text rather than Boolean, so no Specified flag is needed. Nothing omits
        ''' the element, and any string goes out as given.
        ''' </summary>
        Private mergeCartField As String
        
        ''' <summary>
        ''' Each array entry becomes a separate ResponseGroup element.
        ''' </summary>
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
        ''' The array is flattened: {"a","b"} becomes two consecutive ResponseGroup elements inside
        ''' CartGetRequest. Every ResponseGroup property in this namespace uses the same mapping.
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
    End Class
    
    ''' <summary>
    ''' Request for items similar to one or more ItemId values. Condition, DeliveryMethod and
    ''' SimilarityType each pair with an XmlIgnore'd Specified flag. On writing, the serializer
    ''' emits the value only when its flag is True; on reading, it sets the flag True when the
    ''' element was present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SimilarityLookupRequest
        
        ''' <summary>
        ''' Whether this appears in the XML is decided by conditionFieldSpecified, not by the value
        ''' held here.
        ''' </summary>
        Private conditionField As Condition
        
        ''' <summary>
        ''' Defaults to False, so a new request omits Condition even after Condition is assigned,
        ''' until ConditionSpecified is also set to True.
        ''' </summary>
        Private conditionFieldSpecified As Boolean
        
        Private deliveryMethodField As DeliveryMethod
        
        ''' <summary>
        ''' Same gate as conditionFieldSpecified, but for DeliveryMethod. The two flags are
        ''' independent, so either option can be sent without the other.
        ''' </summary>
        Private deliveryMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each entry is written as its own ItemId element, so {"x","y"} sends two ItemId elements
        ''' in one request. Duplicates are not removed.
        ''' </summary>
        Private itemIdField() As String
        
        ''' <summary>
        ''' Kept as text, so leading zeros survive: "01234" is sent as typed rather than as 1234.
        ''' </summary>
        Private iSPUPostalCodeField As String
        
        Private merchantIdField As String
        
        Private responseGroupField() As String
        
        Private reviewSortField As String
        
        ''' <summary>
        ''' Serialized only while similarityTypeFieldSpecified is True. Assigning this field alone
        ''' has no effect on the XML.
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
        
        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML; its only job is to tell the serializer
        ''' whether to write Condition. Setting Condition alone leaves this False, and the element
        ''' is dropped.
        ''' </summary>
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
        
        ''' <summary>
        ''' Remember to set SimilarityTypeSpecified as well. Otherwise the assigned value stays in
        ''' memory but never reaches the request.
        ''' </summary>
        Public Property SimilarityType() As SimilarityLookupRequestSimilarityType
            Get
                Return Me.similarityTypeField
            End Get
            Set
                Me.similarityTypeField = value
            End Set
        End Property
        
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
    ''' Request keyed by CustomerId. ReviewPage, TagPage and TagsPerPage are positiveInteger text,
    ''' and TagSort is free text. The class has no Specified flags, so each field's presence depends
    ''' only on whether it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CustomerContentLookupRequest
        
        ''' <summary>
        ''' No format check. An empty string still produces an empty CustomerId element.
        ''' </summary>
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
        ''' The schema numbers pages from 1, but "0" would still be stored and sent, because nothing
        ''' here parses the text.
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
        ''' Same positiveInteger rule as the page fields. For example, "25" is written as those two
        ''' characters; the serializer gets no numeric value to range-check from this setter.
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
    ''' Search for customers by Email or Name, with CustomerPage for paging. Both search fields are
    ''' optional here, and the class does not require at least one of them to be set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CustomerContentSearchRequest
        
        Private customerPageField As String
        
        ''' <summary>
        ''' Written as plain text when not Nothing. XML special characters in the value are escaped
        ''' by the serializer, not by this class.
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
    ''' Looks up one list by ListId. Four members are Specified-gated: Condition, DeliveryMethod,
    ''' ListType and IsOmitPurchasedItems. Everything else is text or a text array and is omitted
    ''' when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class ListLookupRequest
        
        Private conditionField As Condition
        
        Private conditionFieldSpecified As Boolean
        
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        Private iSPUPostalCodeField As String
        
        Private listIdField As String
        
        ''' <summary>
        ''' Paired with listTypeFieldSpecified. The value is only written while that flag is True.
        ''' </summary>
        Private listTypeField As ListLookupRequestListType
        
        Private listTypeFieldSpecified As Boolean
        
        Private merchantIdField As String
        
        Private productGroupField As String
        
        ''' <summary>
        ''' Positive page number kept as text (see the DataType on ProductPage). Nothing clamps or
        ''' parses it.
        ''' </summary>
        Private productPageField As String
        
        Private responseGroupField() As String
        
        Private reviewSortField As String
        
        Private sortField As String
        
        ''' <summary>
        ''' A Boolean has no empty state, so a False here cannot by itself mean "not given".
        ''' isOmitPurchasedItemsFieldSpecified carries that distinction.
        ''' </summary>
        Private isOmitPurchasedItemsField As Boolean
        
        ''' <summary>
        ''' To send an explicit false, set IsOmitPurchasedItems to False and this flag to True. With
        ''' the flag False, nothing is written whatever the Boolean holds.
        ''' </summary>
        Private isOmitPurchasedItemsFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' Must be set True alongside ListType. A request that assigns only ListType omits it from
        ''' the XML.
        ''' </summary>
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
        
        ''' <summary>
        ''' Free-text sort key passed through unchanged. This class does not enforce a set of
        ''' allowed keys.
        ''' </summary>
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
        ''' Set by the serializer when reading if the element was present, so after deserializing it
        ''' tells a missing element from an explicit false.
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
    End Class
    
    ''' <summary>
    ''' Searches lists by owner details (FirstName, LastName, Name, Email, City, State) and
    ''' ListType. Unlike ListLookupRequest.ListType, ListType here has no Specified companion, so no
    ''' flag gates whether it is written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class ListSearchRequest
        
        Private cityField As String
        
        Private emailField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private listPageField As String
        
        ''' <summary>
        ''' No matching Specified field exists, so the serializer's presence decision rests on this
        ''' member alone.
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
        ''' Paging for the list results. Kept as positiveInteger text, with the same rule as the
        ''' other page fields: "1" and up is expected, and nothing here enforces it.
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
    ''' Looks up items by ItemId, with IdType, Condition and DeliveryMethod as flag-gated options,
    ''' plus offer, review, tag, variation and related-item paging. ItemId, ResponseGroup and
    ''' RelationshipType are flattened arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class ItemLookupRequest
        
        Private conditionField As Condition
        
        Private conditionFieldSpecified As Boolean
        
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' A date held as text, not DateTime, so the serializer does not reformat it; the string
        ''' goes out exactly as assigned.
        ''' </summary>
        Private futureLaunchDateField As String
        
        Private idTypeField As ItemLookupRequestIdType
        
        ''' <summary>
        ''' Leave False to omit IdType entirely. IdType is serialized only when this is True.
        ''' </summary>
        Private idTypeFieldSpecified As Boolean
        
        Private iSPUPostalCodeField As String
        
        Private merchantIdField As String
        
        Private offerPageField As String
        
        ''' <summary>
        ''' Several ids may be sent at once. Each becomes its own ItemId element, in array order.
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
        
        ''' <summary>
        ''' Text only, with no DataType, so the schema sees it as a plain string rather than a
        ''' positive integer.
        ''' </summary>
        Private relatedItemPageField As String
        
        ''' <summary>
        ''' Each entry becomes one RelationshipType element. An empty array writes none, just as
        ''' Nothing does.
        ''' </summary>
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
        ''' Offer paging as positiveInteger text. "2" asks for the second page and is written as
        ''' "2"; nothing converts or validates it here.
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
        ''' Unlike OfferPage and ReviewPage, this page number carries no positiveInteger DataType,
        ''' so its schema type is plain string.
        ''' </summary>
        Public Property VariationPage() As String
            Get
                Return Me.variationPageField
            End Get
            Set
                Me.variationPageField = value
            End Set
        End Property
        
        Public Property RelatedItemPage() As String
            Get
                Return Me.relatedItemPageField
            End Get
            Set
                Me.relatedItemPageField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' The widest request: many optional text criteria (people, titles, keywords, places, price
    ''' bounds) plus SearchIndex, Sort and paging. Availability, Condition and DeliveryMethod are
    ''' flag-gated, and AudienceRating is a flattened array. No combination rules are enforced; any
    ''' subset may be set, and text fields are written only when not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class ItemSearchRequest
        
        Private actorField As String
        
        Private artistField As String
        
        Private availabilityField As ItemSearchRequestAvailability
        
        ''' <summary>
        ''' Must be True for Availability to be written. The default False drops it silently.
        ''' </summary>
        Private availabilityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Several ratings may be sent together. Each array entry becomes its own AudienceRating
        ''' element.
        ''' </summary>
        Private audienceRatingField() As AudienceRating
        
        Private authorField As String
        
        Private brandField As String
        
        Private browseNodeField As String
        
        Private cityField As String
        
        Private composerField As String
        
        Private conditionField As Condition
        
        Private conditionFieldSpecified As Boolean
        
        Private conductorField As String
        
        ''' <summary>
        ''' Result count as positiveInteger text. "10" is stored as characters, and "0" or "-5"
        ''' would be accepted by the setter too.
        ''' </summary>
        Private countField As String
        
        Private cuisineField As String
        
        Private deliveryMethodField As DeliveryMethod
        
        Private deliveryMethodFieldSpecified As Boolean
        
        Private directorField As String
        
        Private futureLaunchDateField As String
        
        Private iSPUPostalCodeField As String
        
        Private itemPageField As String
        
        Private keywordsField As String
        
        Private manufacturerField As String
        
        ''' <summary>
        ''' The nonNegativeInteger type allows 0, unlike the positiveInteger page fields. Nothing
        ''' checks this against MinimumPrice, so MinimumPrice "500" with MaximumPrice "100" is sent
        ''' as given.
        ''' </summary>
        Private maximumPriceField As String
        
        Private merchantIdField As String
        
        ''' <summary>
        ''' Lower bound as nonNegativeInteger text. "0" is a legal value here, while a page field
        ''' would need "1" or more.
        ''' </summary>
        Private minimumPriceField As String
        
        Private musicLabelField As String
        
        Private neighborhoodField As String
        
        Private orchestraField As String
        
        ''' <summary>
        ''' Text, so leading zeros such as "02110" are kept; ISPUPostalCode is a separate field with
        ''' its own element.
        ''' </summary>
        Private postalCodeField As String
        
        Private powerField As String
        
        Private publisherField As String
        
        Private responseGroupField() As String
        
        Private reviewSortField As String
        
        Private searchIndexField As String
        
        Private sortField As String
        
        Private stateField As String
        
        Private tagPageField As String
        
        Private tagsPerPageField As String
        
        Private tagSortField As String
        
        Private textStreamField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' Like FutureLaunchDate, held as text, not DateTime, so no culture or time-zone conversion
        ''' is applied when serializing.
        ''' </summary>
        Private releaseDateField As String
        
        Public Property Actor() As String
            Get
                Return Me.actorField
            End Get
            Set
                Me.actorField = value
            End Set
        End Property
        
        Public Property Artist() As String
            Get
                Return Me.artistField
            End Get
            Set
                Me.artistField = value
            End Set
        End Property
        
        Public Property Availability() As ItemSearchRequestAvailability
            Get
                Return Me.availabilityField
            End Get
            Set
                Me.availabilityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore'd gate for Availability. It is set True automatically on deserialization when
        ''' the element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AvailabilitySpecified() As Boolean
            Get
                Return Me.availabilityFieldSpecified
            End Get
            Set
                Me.availabilityFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened: {r1, r2} writes two AudienceRating elements side by side, and Nothing writes
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AudienceRating")>  _
        Public Property AudienceRating() As AudienceRating()
            Get
                Return Me.audienceRatingField
            End Get
            Set
                Me.audienceRatingField = value
            End Set
        End Property
        
        Public Property Author() As String
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property
        
        Public Property Brand() As String
            Get
                Return Me.brandField
            End Get
            Set
                Me.brandField = value
            End Set
        End Property
        
        Public Property BrowseNode() As String
            Get
                Return Me.browseNodeField
            End Get
            Set
                Me.browseNodeField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property Composer() As String
            Get
                Return Me.composerField
            End Get
            Set
                Me.composerField = value
            End Set
        End Property
        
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
        
        Public Property Conductor() As String
            Get
                Return Me.conductorField
            End Get
            Set
                Me.conductorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        Public Property Cuisine() As String
            Get
                Return Me.cuisineField
            End Get
            Set
                Me.cuisineField = value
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
        
        Public Property Director() As String
            Get
                Return Me.directorField
            End Get
            Set
                Me.directorField = value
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
        
        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set
                Me.iSPUPostalCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Result page number as positiveInteger text. No upper bound is checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ItemPage() As String
            Get
                Return Me.itemPageField
            End Get
            Set
                Me.itemPageField = value
            End Set
        End Property
        
        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set
                Me.keywordsField = value
            End Set
        End Property
        
        Public Property Manufacturer() As String
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Applies the nonNegativeInteger schema type to a String. The attribute only describes the
        ''' XML type; the setter still accepts any text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MaximumPrice() As String
            Get
                Return Me.maximumPriceField
            End Get
            Set
                Me.maximumPriceField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property MinimumPrice() As String
            Get
                Return Me.minimumPriceField
            End Get
            Set
                Me.minimumPriceField = value
            End Set
        End Property
        
        Public Property MusicLabel() As String
            Get
                Return Me.musicLabelField
            End Get
            Set
                Me.musicLabelField = value
            End Set
        End Property
        
        Public Property Neighborhood() As String
            Get
                Return Me.neighborhoodField
            End Get
            Set
                Me.neighborhoodField = value
            End Set
        End Property
        
        Public Property Orchestra() As String
            Get
                Return Me.orchestraField
            End Get
            Set
                Me.orchestraField = value
            End Set
        End Property
        
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        Public Property Power() As String
            Get
                Return Me.powerField
            End Get
            Set
                Me.powerField = value
            End Set
        End Property
        
        Public Property Publisher() As String
            Get
                Return Me.publisherField
            End Get
            Set
                Me.publisherField = value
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
        
        Public Property SearchIndex() As String
            Get
                Return Me.searchIndexField
            End Get
            Set
                Me.searchIndexField = value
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
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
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
        
        Public Property TextStream() As String
            Get
                Return Me.textStreamField
            End Get
            Set
                Me.textStreamField = value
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
        
        Public Property ReleaseDate() As String
            Get
                Return Me.releaseDateField
            End Get
            Set
                Me.releaseDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Only two members, both flattened arrays, so several BrowseNodeId values can go in one
    ''' request, each as its own element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class BrowseNodeLookupRequest
        
        Private browseNodeIdField() As String
        
        Private responseGroupField() As String
        
        ''' <summary>
        ''' With {"n1","n2"}, two BrowseNodeId elements are written in that order. Duplicates are
        ''' sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BrowseNodeId")>  _
        Public Property BrowseNodeId() As String()
            Get
                Return Me.browseNodeIdField
            End Get
            Set
                Me.browseNodeIdField = value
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
    ''' The brackets escape the VB keyword Property so the class can keep that name. It is a plain
    ''' Name/Value pair, defined inline in its parent's schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class [Property]
        
        Private nameField As String
        
        Private valueField As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
    ''' One line of a transaction, with quantity, unit and total prices, and optionally nested child
    ''' lines of the same type. The children form a tree that the serializer walks recursively.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TransactionItem
        
        Private transactionItemIdField As String
        
        ''' <summary>
        ''' Plain text with no DataType, unlike CartAddRequestItem.Quantity, so its schema type is
        ''' an ordinary string.
        ''' </summary>
        Private quantityField As String
        
        ''' <summary>
        ''' Price resolves through the file-level alias. Nothing here checks that TotalPrice equals
        ''' UnitPrice times Quantity; for example, a unit of 2.50 with quantity 3 need not give
        ''' 7.50.
        ''' </summary>
        Private unitPriceField As Price
        
        ''' <summary>
        ''' Stored independently of unitPriceField. The two are never recomputed from each other.
        ''' </summary>
        Private totalPriceField As Price
        
        Private aSINField As String
        
        ''' <summary>
        ''' Child lines of this line. Nesting depth is not limited by this class.
        ''' </summary>
        Private childTransactionItemsField() As TransactionItem
        
        Public Property TransactionItemId() As String
            Get
                Return Me.transactionItemIdField
            End Get
            Set
                Me.transactionItemIdField = value
            End Set
        End Property
        
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property UnitPrice() As Price
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        Public Property TotalPrice() As Price
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = value
            End Set
        End Property
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped array: entries go inside a ChildTransactionItems container as TransactionItem
        ''' elements. With IsNullable false, a Nothing entry is not written as a nil element. A
        ''' Nothing array omits the container, while an empty array writes it with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=false)>  _
        Public Property ChildTransactionItems() As TransactionItem()
            Get
                Return Me.childTransactionItemsField
            End Get
            Set
                Me.childTransactionItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply shape pairing the OperationRequest with zero or more Information entries. Information
    ''' is flattened, so each entry is its own Information element with no wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class HelpResponse
        
        Private operationRequestField As OperationRequest
        
        Private informationField() As Information
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Information array of length 3 maps to three consecutive Information elements after
        ''' OperationRequest.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Information")>  _
        Public Property Information() As Information()
            Get
                Return Me.informationField
            End Get
            Set
                Me.informationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the HTTP header, argument and error lists with RequestId and RequestProcessingTime.
    ''' Its three arrays are wrapped (HTTPHeaders/Header, Arguments/Argument, Errors/Error), unlike
    ''' the flattened ResponseGroup arrays of the request classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class OperationRequest
        
        ''' <summary>
        ''' Each entry is written as a Header element inside an HTTPHeaders container, per the
        ''' XmlArrayItem on the property.
        ''' </summary>
        Private hTTPHeadersField() As HTTPHeadersHeader
        
        Private requestIdField As String
        
        Private argumentsField() As ArgumentsArgument
        
        ''' <summary>
        ''' Wrapped like HTTPHeaders: each ErrorsError becomes an Error element inside Errors.
        ''' </summary>
        Private errorsField() As ErrorsError
        
        ''' <summary>
        ''' A Single of 0 could be a real timing, so whether it is present rides on
        ''' requestProcessingTimeFieldSpecified rather than on the number.
        ''' </summary>
        Private requestProcessingTimeField As Single
        
        Private requestProcessingTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The item name Header and IsNullable false mean a Nothing slot in the array is not
        ''' emitted as a nil Header element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Header", IsNullable:=false)>  _
        Public Property HTTPHeaders() As HTTPHeadersHeader()
            Get
                Return Me.hTTPHeadersField
            End Get
            Set
                Me.hTTPHeadersField = value
            End Set
        End Property
        
        Public Property RequestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element names come from the attribute, not the CLR type: ArgumentsArgument entries
        ''' appear as Argument elements under Arguments.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Argument", IsNullable:=false)>  _
        Public Property Arguments() As ArgumentsArgument()
            Get
                Return Me.argumentsField
            End Get
            Set
                Me.argumentsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=false)>  _
        Public Property Errors() As ErrorsError()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
        
        Public Property RequestProcessingTime() As Single
            Get
                Return Me.requestProcessingTimeField
            End Get
            Set
                Me.requestProcessingTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this True when RequestProcessingTime was read. If it stays False,
        ''' the Single holds its default 0 and was not in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestProcessingTimeSpecified() As Boolean
            Get
                Return Me.requestProcessingTimeFieldSpecified
            End Get
            Set
                Me.requestProcessingTimeFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
