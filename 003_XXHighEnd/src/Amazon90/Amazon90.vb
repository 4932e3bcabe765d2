' Defines XML-serializable message classes for a shopping web service: request wrappers for cart
' clearing, transaction lookup, seller listing search and lookup, and tag lookup; the matching
' response wrappers; the nested transaction and listing records; and a MultiOperation envelope.
' Every class is sealed, and its public properties only store and return private fields, so the
' XML shape comes entirely from the System.Xml.Serialization attributes. Outgoing data is a header
' of account strings plus a Shared object and a repeated Request batch. Replies come back as an
' OperationRequest plus repeated result blocks that nest records like Transaction or
' SellerListing. The Price and Tags names used below are aliases for types in the Amazon01 and
' Amazon02 namespaces, so those namespaces decide how price and tag elements look.
Imports Price = XXHighEnd.Amazon01.Price
Imports Tags = XXHighEnd.Amazon02.Tags

Namespace Amazon90
    
    '''<summary>
    '''Represents the result of the CartModify operation.
    '''
    '''<para/>In the case of CartModify, the result will be wrapped in a Cart element.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartModifyResponse
        
        ''' <summary>
        ''' Holds the OperationRequest element that comes back beside the cart results. It is
        ''' Nothing until a caller or deserialization fills it, and the serializer leaves it out of
        ''' the XML while it stays Nothing.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Backing array for Cart. Because the property uses XmlElement rather than XmlArray, each
        ''' entry maps to its own Cart element directly under CartModifyResponse with no wrapper
        ''' element. For example, two carts read back as two sibling Cart elements.
        ''' </summary>
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                ' Returns the stored reference unchanged, and the setter stores the given
                ' reference, so caller and response share one object.
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of Amazon shopping carts.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                ' Hands out the stored array itself, not a copy, so replacing an entry through
                ' this getter changes the response object in place.
                Return Me.cartField
            End Get
            Set
                ' Stores the caller's array reference directly; later edits to that array by the
                ' caller show up here too.
                Me.cartField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Clears an Amazon shopping cart.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartClear
        
        ''' <summary>
        ''' The six String header fields are written as child elements only when they are not
        ''' Nothing. Nothing in this class checks their content, so an empty or malformed value is
        ''' serialized unchanged.
        ''' </summary>
        Private marketplaceDomainField As String
        
        ''' <summary>
        ''' Kept as plain text in the object and in the serialized request; this class applies no
        ''' encoding or transformation to it.
        ''' </summary>
        Private aWSAccessKeyIdField As String
        
        ''' <summary>
        ''' An independent header string; no code here requires it to accompany or replace
        ''' AWSAccessKeyId.
        ''' </summary>
        Private subscriptionIdField As String
        
        ''' <summary>
        ''' Another optional header string, omitted from the XML while it is Nothing.
        ''' </summary>
        Private associateTagField As String
        
        ''' <summary>
        ''' Typed as String rather than Boolean, so whatever text the caller sets is written as-is
        ''' and no true/false conversion happens here.
        ''' </summary>
        Private validateField As String
        
        ''' <summary>
        ''' Also free text; the serializer escapes XML special characters in it like any other
        ''' string value, whatever the text says.
        ''' </summary>
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Has the same type as the Request entries, so one CartClearRequest-shaped object can
        ''' travel beside the batch. This class never merges it into the entries or reads it.
        ''' </summary>
        Private sharedField As CartClearRequest
        
        ''' <summary>
        ''' Holds the batch. The Request property's XmlElement attribute flattens it into repeated
        ''' Request elements: an array of two entries serializes as two sibling Request elements,
        ''' and Nothing writes none.
        ''' </summary>
        Private requestField() As CartClearRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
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
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Shared, so the property, and therefore its
        ''' default XML element name, can keep that exact spelling.
        ''' </summary>
        Public Property [Shared]() As CartClearRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartClearRequest()
            Get
                ' Returns the live array. Resizing needs a new array assigned through the setter,
                ' because Visual Basic arrays have a fixed length once created.
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the result of the CartClear operation.
    '''
    '''<para/>In the case of CartClear, the result will be wrapped in a Cart element.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class CartClearResponse
        
        ''' <summary>
        ''' CartClearResponse has the same fields as CartModifyResponse, so code that walks one
        ''' response's cart array can walk the other's unchanged.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Flattened like the CartModify version, one Cart element per entry with no wrapper
        ''' element around them.
        ''' </summary>
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of Amazon shopping carts.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Look up transactions
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TransactionLookup
        
        ''' <summary>
        ''' Same six header strings as CartClear; only the Shared and Request entry type differs.
        ''' These sealed classes share no base type, so a change to the common header must be
        ''' repeated in every request class.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' A single TransactionLookupRequest placed beside the batch; nothing here combines it with
        ''' the Request entries.
        ''' </summary>
        Private sharedField As TransactionLookupRequest
        
        ''' <summary>
        ''' Flattened into repeated Request elements, exactly as in CartClear; Nothing produces no
        ''' Request element at all.
        ''' </summary>
        Private requestField() As TransactionLookupRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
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
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As TransactionLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As TransactionLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the result of the TransactionLookup operation.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TransactionLookupResponse
        
        ''' <summary>
        ''' The operation echo for this response, separate from the Request that each Transactions
        ''' block carries.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Each entry is a separate result block with its own Request, counters and Transaction
        ''' list, written as repeated Transactions elements directly under the response.
        ''' </summary>
        Private transactionsField() As Transactions
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of returned transactions.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("Transactions")>  _
        Public Property Transactions() As Transactions()
            Get
                Return Me.transactionsField
            End Get
            Set
                Me.transactionsField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''A list of transactions.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Transactions
        
        ''' <summary>
        ''' Typed as Request, a different type from the OperationRequest on the response wrapper;
        ''' one sits inside every result block.
        ''' </summary>
        Private requestField As Request
        
        ''' <summary>
        ''' Typed as String while the XmlElement DataType marks it as xs:nonNegativeInteger. The
        ''' count is therefore carried as text, and any numeric parsing, including the absent or
        ''' empty case, falls to the caller.
        ''' </summary>
        Private totalResultsField As String
        
        ''' <summary>
        ''' Same text-backed counter as TotalResults. A value like 3 arrives as the string "3", so
        ''' comparing page numbers needs an Integer conversion first: as text "10" sorts before "9".
        ''' </summary>
        Private totalPagesField As String
        
        ''' <summary>
        ''' Flattened into repeated Transaction elements inside the block; a block with no
        ''' transactions leaves this field Nothing unless something assigns it.
        ''' </summary>
        Private transactionField() As Transaction
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                ' Returns the raw text, so a value outside the Integer range stays intact here and
                ' only fails when the caller converts it.
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        '''<summary>
        '''List of returned transactions.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("Transaction")>  _
        Public Property Transaction() As Transaction()
            Get
                ' Returns the same array instance each time; nothing here sorts, filters or
                ' deduplicates the transactions.
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the transaction information.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class Transaction
        
        ''' <summary>
        ''' Every scalar transaction field is a plain string with no DataType override, so
        ''' identifiers and codes keep exactly the text received.
        ''' </summary>
        Private transactionIdField As String
        
        Private sellerIdField As String
        
        ''' <summary>
        ''' Condition is free text; no enumeration limits which values can be stored or written.
        ''' </summary>
        Private conditionField As String
        
        ''' <summary>
        ''' TransactionDate and TransactionDateEpoch are two independent strings. Nothing here
        ''' derives one from the other or checks that they agree.
        ''' </summary>
        Private transactionDateField As String
        
        ''' <summary>
        ''' Kept as text, so turning it into a number or a date is left to the caller, along with
        ''' handling a missing value.
        ''' </summary>
        Private transactionDateEpochField As String
        
        ''' <summary>
        ''' Stored alongside SellerId but not linked to it; either can be set without the other.
        ''' </summary>
        Private sellerNameField As String
        
        ''' <summary>
        ''' PayingCustomerId and OrderingCustomerId are stored separately, so the two can differ and
        ''' neither is filled in from the other.
        ''' </summary>
        Private payingCustomerIdField As String
        
        Private orderingCustomerIdField As String
        
        ''' <summary>
        ''' A single nested TransactionTotals object, written as one Totals element when it is not
        ''' Nothing.
        ''' </summary>
        Private totalsField As TransactionTotals
        
        ''' <summary>
        ''' Unlike the flattened arrays above, the XmlArrayItem attribute gives this array a
        ''' TransactionItems wrapper element with one TransactionItem child per entry. Two items
        ''' become a TransactionItems element holding two TransactionItem children.
        ''' </summary>
        Private transactionItemsField() As TransactionItem
        
        ''' <summary>
        ''' Wrapped the same way, but each child is named Shipment rather than after the
        ''' TransactionShipment type. IsNullable false means Nothing entries in the array are not
        ''' written as nil elements.
        ''' </summary>
        Private shipmentsField() As TransactionShipment
        
        Public Property TransactionId() As String
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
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
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        Public Property TransactionDate() As String
            Get
                Return Me.transactionDateField
            End Get
            Set
                Me.transactionDateField = value
            End Set
        End Property
        
        Public Property TransactionDateEpoch() As String
            Get
                Return Me.transactionDateEpochField
            End Get
            Set
                Me.transactionDateEpochField = value
            End Set
        End Property
        
        Public Property SellerName() As String
            Get
                Return Me.sellerNameField
            End Get
            Set
                Me.sellerNameField = value
            End Set
        End Property
        
        Public Property PayingCustomerId() As String
            Get
                Return Me.payingCustomerIdField
            End Get
            Set
                Me.payingCustomerIdField = value
            End Set
        End Property
        
        Public Property OrderingCustomerId() As String
            Get
                Return Me.orderingCustomerIdField
            End Get
            Set
                Me.orderingCustomerIdField = value
            End Set
        End Property
        
        '''<summary>
        '''A breakdown of the transaction total
        '''</summary>
        Public Property Totals() As TransactionTotals
            Get
                ' Returns the nested object by reference, so editing the returned totals edits
                ' this transaction.
                Return Me.totalsField
            End Get
            Set
                Me.totalsField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of items sold in this transaction.
        '''</summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=false)>  _
        Public Property TransactionItems() As TransactionItem()
            Get
                ' The getter exposes the array reference, so a caller can read the items without
                ' copying them.
                Return Me.transactionItemsField
            End Get
            Set
                Me.transactionItemsField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of shipments in this transaction.
        '''</summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Shipment", IsNullable:=false)>  _
        Public Property Shipments() As TransactionShipment()
            Get
                ' Returns Nothing when no Shipments wrapper was set or read, so callers walking
                ' shipments should test for Nothing first.
                Return Me.shipmentsField
            End Get
            Set
                Me.shipmentsField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''A breakdown of the total
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TransactionTotals
        
        ''' <summary>
        ''' Five Price values kept side by side. No code here computes Total from Subtotal, Tax,
        ''' ShippingCharge and Promotion, so a caller that needs them consistent must check it
        ''' itself.
        ''' </summary>
        Private totalField As Price
        
        ''' <summary>
        ''' Holds its own Price object; nothing ties its currency or amount to the other four
        ''' totals.
        ''' </summary>
        Private subtotalField As Price
        
        Private taxField As Price
        
        ''' <summary>
        ''' Optional like the rest; left as Nothing, it produces no ShippingCharge element.
        ''' </summary>
        Private shippingChargeField As Price
        
        ''' <summary>
        ''' Kept separate from Total; this class applies no subtraction or sign rule for the
        ''' promotion amount.
        ''' </summary>
        Private promotionField As Price
        
        Public Property Total() As Price
            Get
                ' Returns the aliased Price object as stored, without cloning it.
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property Subtotal() As Price
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        Public Property Tax() As Price
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        Public Property ShippingCharge() As Price
            Get
                Return Me.shippingChargeField
            End Get
            Set
                Me.shippingChargeField = value
            End Set
        End Property
        
        Public Property Promotion() As Price
            Get
                Return Me.promotionField
            End Get
            Set
                Me.promotionField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Contains information on the shipment status of a transaction.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TransactionShipment
        
        ''' <summary>
        ''' Free-text condition of the shipment, independent of the Transaction's own Condition
        ''' field.
        ''' </summary>
        Private conditionField As String
        
        ''' <summary>
        ''' A plain string that this class neither checks nor limits to known delivery methods.
        ''' </summary>
        Private deliveryMethodField As String
        
        ''' <summary>
        ''' Holds identifiers as plain strings. XmlArrayItem writes them inside a ShipmentItems
        ''' wrapper, each in its own TransactionItemId element, so an array of two ids gives a
        ''' ShipmentItems element with two TransactionItemId children.
        ''' </summary>
        Private shipmentItemsField() As String
        
        ''' <summary>
        ''' Wrapped in a Packages element with one Package child per entry; Nothing entries are
        ''' skipped rather than written as nil.
        ''' </summary>
        Private packagesField() As TransactionShipmentPackage
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        '''<summary>
        '''The physical method of delivery
        '''</summary>
        Public Property DeliveryMethod() As String
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of TransactionItemIds
        '''</summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItemId", IsNullable:=false)>  _
        Public Property ShipmentItems() As String()
            Get
                ' Returns the identifier array as stored; no lookup against the transaction's item
                ' list happens here.
                Return Me.shipmentItemsField
            End Get
            Set
                Me.shipmentItemsField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of shipping packages in the shipment.
        '''</summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Package", IsNullable:=false)>  _
        Public Property Packages() As TransactionShipmentPackage()
            Get
                ' The package array is returned by reference, with no copying or ordering applied.
                Return Me.packagesField
            End Get
            Set
                Me.packagesField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Information about the tracking number on the shipping package.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TransactionShipmentPackage
        
        ''' <summary>
        ''' A tracking number is kept as text, so leading zeros and letters survive round-tripping
        ''' through XML.
        ''' </summary>
        Private trackingNumberField As String
        
        ''' <summary>
        ''' Independent of TrackingNumber; either may be present without the other.
        ''' </summary>
        Private carrierNameField As String
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        Public Property CarrierName() As String
            Get
                Return Me.carrierNameField
            End Get
            Set
                Me.carrierNameField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Searches sellers on Amazon Marketplace with listings matching the specified criteria.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListingSearch
        
        ''' <summary>
        ''' Same header layout as the other request classes; the values are strings passed through
        ''' to XML unchanged.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Shared companion object of the same type as each batch entry; this class does not read
        ''' it.
        ''' </summary>
        Private sharedField As SellerListingSearchRequest
        
        ''' <summary>
        ''' Serialized as repeated Request elements with no wrapper element, one per array entry.
        ''' </summary>
        Private requestField() As SellerListingSearchRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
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
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As SellerListingSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SellerListingSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the result of the SellerListingSearch operation.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListingSearchResponse
        
        ''' <summary>
        ''' Operation echo for the listing search, separate from each block's own Request.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Repeated SellerListings blocks directly under the response; each block carries its own
        ''' counters and listing list.
        ''' </summary>
        Private sellerListingsField() As SellerListings
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of SellerListing elements.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("SellerListings")>  _
        Public Property SellerListings() As SellerListings()
            Get
                Return Me.sellerListingsField
            End Get
            Set
                Me.sellerListingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result block for both seller listing operations, shaped like Transactions: its own Request,
    ''' text-held nonNegativeInteger counters and a flattened list of SellerListing elements.
    ''' SellerListingSearchResponse and SellerListingLookupResponse both return arrays of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListings
        
        ''' <summary>
        ''' Per-block Request, distinct from the OperationRequest held by the enclosing response.
        ''' </summary>
        Private requestField As Request
        
        ''' <summary>
        ''' Text-backed nonNegativeInteger, as in Transactions; it needs converting before any
        ''' arithmetic, such as working out pages from a result count.
        ''' </summary>
        Private totalResultsField As String
        
        ''' <summary>
        ''' Held as a string, so "0" and an absent value are different cases that the caller must
        ''' tell apart.
        ''' </summary>
        Private totalPagesField As String
        
        ''' <summary>
        ''' Flattened into sibling SellerListing elements inside the block; no wrapper element
        ''' surrounds them.
        ''' </summary>
        Private sellerListingField() As SellerListing
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of the SellerListings that the search returned.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("SellerListing")>  _
        Public Property SellerListing() As SellerListing()
            Get
                ' Returns the listing array itself; nothing here pages, filters or sorts it.
                Return Me.sellerListingField
            End Get
            Set
                Me.sellerListingField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Describes a SellerListing.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListing
        
        ''' <summary>
        ''' Listing identifiers are plain strings; this class enforces no format and no uniqueness
        ''' across listings.
        ''' </summary>
        Private exchangeIdField As String
        
        Private listingIdField As String
        
        ''' <summary>
        ''' ASIN, SKU, UPC and EAN are independent strings. The class neither requires any one of
        ''' them nor checks format or length.
        ''' </summary>
        Private aSINField As String
        
        Private sKUField As String
        
        Private uPCField As String
        
        Private eANField As String
        
        ''' <summary>
        ''' This Boolean and its Specified twin follow the XmlSerializer convention:
        ''' WillShipExpedited is written only when WillShipExpeditedSpecified is True, and on
        ''' reading the serializer sets the flag to True when the element is present.
        ''' </summary>
        Private willShipExpeditedField As Boolean
        
        ''' <summary>
        ''' Separates absent from false. After reading a listing with no WillShipExpedited element,
        ''' the value is False and this flag stays False; if the element holds false, the value is
        ''' False and the flag is True.
        ''' </summary>
        Private willShipExpeditedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pair as WillShipExpedited, governed by
        ''' WillShipInternationalSpecified.
        ''' </summary>
        Private willShipInternationalField As Boolean
        
        ''' <summary>
        ''' Must be set to True by a caller who wants WillShipInternational written; otherwise even
        ''' a True value is left out.
        ''' </summary>
        Private willShipInternationalFieldSpecified As Boolean
        
        Private titleField As String
        
        ''' <summary>
        ''' Uses the aliased Price type; the Price property below shares its name with that type.
        ''' </summary>
        Private priceField As Price
        
        ''' <summary>
        ''' StartDate and EndDate are unparsed strings; no ordering between them is checked.
        ''' </summary>
        Private startDateField As String
        
        Private endDateField As String
        
        ''' <summary>
        ''' Free-text status with no enumeration behind it.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' Unlike TotalResults, Quantity carries no DataType hint, so it is an ordinary string
        ''' element and the serializer gives it no integer meaning.
        ''' </summary>
        Private quantityField As String
        
        ''' <summary>
        ''' Condition and SubCondition are stored separately; no rule here links a subcondition to
        ''' its condition.
        ''' </summary>
        Private conditionField As String
        
        Private subConditionField As String
        
        ''' <summary>
        ''' A single nested Seller object, written as one Seller element when it is not Nothing.
        ''' </summary>
        Private sellerField As Seller
        
        Public Property ExchangeId() As String
            Get
                Return Me.exchangeIdField
            End Get
            Set
                Me.exchangeIdField = value
            End Set
        End Property
        
        Public Property ListingId() As String
            Get
                Return Me.listingIdField
            End Get
            Set
                Me.listingIdField = value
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
        
        Public Property SKU() As String
            Get
                Return Me.sKUField
            End Get
            Set
                Me.sKUField = value
            End Set
        End Property
        
        Public Property UPC() As String
            Get
                Return Me.uPCField
            End Get
            Set
                Me.uPCField = value
            End Set
        End Property
        
        Public Property EAN() As String
            Get
                Return Me.eANField
            End Get
            Set
                Me.eANField = value
            End Set
        End Property
        
        Public Property WillShipExpedited() As Boolean
            Get
                Return Me.willShipExpeditedField
            End Get
            Set
                Me.willShipExpeditedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only decides whether
        ''' WillShipExpedited is emitted. Setting WillShipExpedited to True without setting this
        ''' flag sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WillShipExpeditedSpecified() As Boolean
            Get
                Return Me.willShipExpeditedFieldSpecified
            End Get
            Set
                Me.willShipExpeditedFieldSpecified = value
            End Set
        End Property
        
        Public Property WillShipInternational() As Boolean
            Get
                Return Me.willShipInternationalField
            End Get
            Set
                Me.willShipInternationalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also excluded from the XML by XmlIgnore; it controls only whether WillShipInternational
        ''' appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WillShipInternationalSpecified() As Boolean
            Get
                Return Me.willShipInternationalFieldSpecified
            End Get
            Set
                Me.willShipInternationalFieldSpecified = value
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
        
        ''' <summary>
        ''' Returns the aliased Price object by reference; changing its members changes this
        ''' listing.
        ''' </summary>
        Public Property Price() As Price
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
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
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        Public Property SubCondition() As String
            Get
                Return Me.subConditionField
            End Get
            Set
                Me.subConditionField = value
            End Set
        End Property
        
        '''<summary>
        '''Contains information about the Seller associated with this SellerListing.
        '''</summary>
        Public Property Seller() As Seller
            Get
                ' Returns the nested seller object, or Nothing when the listing carried no Seller
                ' element.
                Return Me.sellerField
            End Get
            Set
                Me.sellerField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Looks up a SellerListing on Amazon Marketplace.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListingLookup
        
        ''' <summary>
        ''' Same header strings as SellerListingSearch; both requests serialize their header fields
        ''' identically.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' A single SellerListingLookupRequest beside the batch, of the same type as each entry.
        ''' </summary>
        Private sharedField As SellerListingLookupRequest
        
        ''' <summary>
        ''' Each entry becomes its own Request element; an empty array writes no Request elements.
        ''' </summary>
        Private requestField() As SellerListingLookupRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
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
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As SellerListingLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SellerListingLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the result of the SellerListingLookup operation.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class SellerListingLookupResponse
        
        ''' <summary>
        ''' Operation echo for the lookup, separate from each block's own Request.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Returns the same SellerListings blocks as the search response, so listing-handling code
        ''' can serve both operations.
        ''' </summary>
        Private sellerListingsField() As SellerListings
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<summary>
        '''A list of SellerListing elements.
        '''</summary>
        <System.Xml.Serialization.XmlElementAttribute("SellerListings")>  _
        Public Property SellerListings() As SellerListings()
            Get
                Return Me.sellerListingsField
            End Get
            Set
                Me.sellerListingsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TagLookup
        
        ''' <summary>
        ''' TagLookup carries the same six header strings as the other request classes, each omitted
        ''' while Nothing.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' One TagLookupRequest beside the batch; nothing here combines it with the entries.
        ''' </summary>
        Private sharedField As TagLookupRequest
        
        ''' <summary>
        ''' Flattened into repeated Request elements under TagLookup, one per array entry.
        ''' </summary>
        Private requestField() As TagLookupRequest
        
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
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
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As TagLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As TagLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the result of a TagLookup operation.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class TagLookupResponse
        
        ''' <summary>
        ''' Operation echo for the tag lookup.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Uses the Tags alias, so each entry's inner layout is defined in Amazon02; entries are
        ''' written as repeated Tags elements directly under the response.
        ''' </summary>
        Private tagsField() As Tags
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Tags")>  _
        Public Property Tags() As Tags()
            Get
                ' The Tags property shares its name with the aliased type it returns; the getter
                ' hands back the stored array.
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Using the multi-operation operation, you can submit many Amazon Web Services
    '''operations in a single request.
    '''
    '''<para/>Each operation is described by an XML element. They are called
    '''Help, ItemSearch, ItemLookup, ListSearch, ListLookup, CustomerContentSearch, CustomerContentLookup,
    '''SimilarityLookup, SellerLookup, CartGet,
    '''CartAdd, CartCreate, CartModify, CartClear, TransactionLookup, SellerListingSearch, SellerListingLookup,
    '''TagLookup and BrowseNodeLookup.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
    Public NotInheritable Class MultiOperation
        
        ''' <summary>
        ''' Each of the nineteen operation slots holds a single object, not an array, so one
        ''' envelope carries at most one instance of each operation. A slot left as Nothing is
        ''' omitted, and nothing here stops every slot from being empty or from being filled.
        ''' </summary>
        Private helpField As Help
        
        ''' <summary>
        ''' Search and lookup slots are independent; filling ItemSearch does not require or clear
        ''' ItemLookup.
        ''' </summary>
        Private itemSearchField As ItemSearch
        
        Private itemLookupField As ItemLookup
        
        Private listSearchField As ListSearch
        
        Private listLookupField As ListLookup
        
        Private customerContentSearchField As CustomerContentSearch
        
        Private customerContentLookupField As CustomerContentLookup
        
        Private similarityLookupField As SimilarityLookup
        
        Private sellerLookupField As SellerLookup
        
        ''' <summary>
        ''' The five cart slots are separate, so CartCreate, CartAdd, CartModify, CartClear and
        ''' CartGet can all sit in one envelope; their relative order is not controlled here.
        ''' </summary>
        Private cartGetField As CartGet
        
        Private cartAddField As CartAdd
        
        Private cartCreateField As CartCreate
        
        ''' <summary>
        ''' Several modifications of one kind go through that operation's own Request array, not
        ''' through extra slots on this envelope.
        ''' </summary>
        Private cartModifyField As CartModify
        
        Private cartClearField As CartClear
        
        ''' <summary>
        ''' Holds a whole TransactionLookup object, including its header strings, so each slot
        ''' brings its own account header rather than sharing one.
        ''' </summary>
        Private transactionLookupField As TransactionLookup
        
        Private sellerListingSearchField As SellerListingSearch
        
        Private sellerListingLookupField As SellerListingLookup
        
        ''' <summary>
        ''' Nested like the other slots; the TagLookup's own Shared and Request fields stay inside
        ''' it.
        ''' </summary>
        Private tagLookupField As TagLookup
        
        ''' <summary>
        ''' The last slot; like the rest, it is written as one element only when it is not Nothing.
        ''' </summary>
        Private browseNodeLookupField As BrowseNodeLookup
        
        Public Property Help() As Help
            Get
                ' Each accessor stores and returns the reference as given, so the envelope shares
                ' the operation object with the caller. Changing that object after assigning it
                ' changes what is later serialized.
                Return Me.helpField
            End Get
            Set
                Me.helpField = value
            End Set
        End Property
        
        Public Property ItemSearch() As ItemSearch
            Get
                Return Me.itemSearchField
            End Get
            Set
                Me.itemSearchField = value
            End Set
        End Property
        
        Public Property ItemLookup() As ItemLookup
            Get
                Return Me.itemLookupField
            End Get
            Set
                Me.itemLookupField = value
            End Set
        End Property
        
        Public Property ListSearch() As ListSearch
            Get
                Return Me.listSearchField
            End Get
            Set
                Me.listSearchField = value
            End Set
        End Property
        
        Public Property ListLookup() As ListLookup
            Get
                Return Me.listLookupField
            End Get
            Set
                Me.listLookupField = value
            End Set
        End Property
        
        Public Property CustomerContentSearch() As CustomerContentSearch
            Get
                Return Me.customerContentSearchField
            End Get
            Set
                Me.customerContentSearchField = value
            End Set
        End Property
        
        Public Property CustomerContentLookup() As CustomerContentLookup
            Get
                Return Me.customerContentLookupField
            End Get
            Set
                Me.customerContentLookupField = value
            End Set
        End Property
        
        Public Property SimilarityLookup() As SimilarityLookup
            Get
                Return Me.similarityLookupField
            End Get
            Set
                Me.similarityLookupField = value
            End Set
        End Property
        
        Public Property SellerLookup() As SellerLookup
            Get
                Return Me.sellerLookupField
            End Get
            Set
                Me.sellerLookupField = value
            End Set
        End Property
        
        Public Property CartGet() As CartGet
            Get
                Return Me.cartGetField
            End Get
            Set
                Me.cartGetField = value
            End Set
        End Property
        
        Public Property CartAdd() As CartAdd
            Get
                Return Me.cartAddField
            End Get
            Set
                Me.cartAddField = value
            End Set
        End Property
        
        Public Property CartCreate() As CartCreate
            Get
                Return Me.cartCreateField
            End Get
            Set
                Me.cartCreateField = value
            End Set
        End Property
        
        Public Property CartModify() As CartModify
            Get
                Return Me.cartModifyField
            End Get
            Set
                ' Assigning Nothing empties the slot, and the CartModify element then disappears
                ' from the serialized envelope.
                Me.cartModifyField = value
            End Set
        End Property
        
        Public Property CartClear() As CartClear
            Get
                Return Me.cartClearField
            End Get
            Set
                Me.cartClearField = value
            End Set
        End Property
        
        Public Property TransactionLookup() As TransactionLookup
            Get
                Return Me.transactionLookupField
            End Get
            Set
                Me.transactionLookupField = value
            End Set
        End Property
        
        Public Property SellerListingSearch() As SellerListingSearch
            Get
                Return Me.sellerListingSearchField
            End Get
            Set
                Me.sellerListingSearchField = value
            End Set
        End Property
        
        Public Property SellerListingLookup() As SellerListingLookup
            Get
                Return Me.sellerListingLookupField
            End Get
            Set
                Me.sellerListingLookupField = value
            End Set
        End Property
        
        Public Property TagLookup() As TagLookup
            Get
                Return Me.tagLookupField
            End Get
            Set
                Me.tagLookupField = value
            End Set
        End Property
        
        Public Property BrowseNodeLookup() As BrowseNodeLookup
            Get
                Return Me.browseNodeLookupField
            End Get
            Set
                ' Replaces any BrowseNodeLookup already held; the previous object is no longer
                ' referenced by the envelope.
                Me.browseNodeLookupField = value
            End Set
        End Property
    End Class
    
End Namespace
