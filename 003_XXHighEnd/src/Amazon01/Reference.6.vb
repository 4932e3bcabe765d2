' Defines the data classes that XmlSerializer maps to the web service's request and response
' elements. They cover transaction lookup, seller listing search, seller listing lookup and tag
' lookup requests, the responses returned for them, the nested transaction and listing records,
' and one container that batches many operations. No class holds logic; each property reads or
' writes one private field, so data moves only when the serializer fills the object graph on read
' or walks it on write. Responses nest as response, then results wrapper with totals, then
' records, then sub-records. No call order is needed, and any reference left Nothing is omitted
' from the written XML.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Diagnostics
Imports Tags = XXHighEnd.Amazon02.Tags
Imports XXHighEnd.Amazon90

Namespace Amazon01
    
    ''' <summary>
    ''' Response to a cart modification, holding the echoed operation request and the resulting
    ''' carts. AnonymousType:=true lets the serializer match this class to an element whose type is
    ''' declared inline, not a named schema type. The namespace argument places its child elements
    ''' in the service namespace, so XML in any other namespace will not bind to these properties.
    ''' Serializable allows runtime serialization of the private fields. DebuggerStepThrough makes
    ''' the debugger skip the accessors, and DesignerCategory("code") opens the file as code, not in
    ''' a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class CartModifyResponse
        
        ''' <summary>
        ''' Stays Nothing unless the response contains an OperationRequest element, so readers must
        ''' check it before use.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Backing store for the carts; each array slot corresponds to one Cart element read from
        ''' the response.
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
        
        ''' <summary>
        ''' XmlElement with an explicit name writes the array as repeated sibling Cart elements with
        ''' no wrapper element. For example, two carts produce two adjacent Cart elements directly
        ''' under this response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                ' Returns the stored array instance itself, not a copy, so changing an element
                ' through the returned array changes this response as well.
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request envelope for a transaction lookup. Six plain string settings sit beside one Shared
    ''' request and an array of Request entries, all of the same TransactionLookupRequest type. No
    ''' setter checks or normalises its value, so whatever text is assigned is written to the XML
    ''' unchanged. The same envelope layout is repeated below for seller listing search, seller
    ''' listing lookup and tag lookup; only the request type changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TransactionLookup
        
        ''' <summary>
        ''' Free text; an empty or Nothing value is stored as given, and Nothing omits the element
        ''' on write.
        ''' </summary>
        Private marketplaceDomainField As String
        
        ''' <summary>
        ''' The access key is kept as an ordinary string and serialized in plain text with the rest
        ''' of the request element.
        ''' </summary>
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' Declared as String, not Boolean, so any text such as "True" or "yes" is accepted and
        ''' written literally; nothing here converts or checks it.
        ''' </summary>
        Private validateField As String
        
        ''' <summary>
        ''' Also held as free text with no allowed-values check, like Validate.
        ''' </summary>
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Holds a single request of the same type as each entry of requestField. The class does
        ''' not merge it into those entries; each is serialized separately as it stands.
        ''' </summary>
        Private sharedField As TransactionLookupRequest
        
        ''' <summary>
        ''' Zero or more request entries. A Nothing array writes no Request elements at all.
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
        
        ''' <summary>
        ''' The brackets escape the VB keyword Shared, so the property, and the element name the
        ''' serializer derives from it, is the plain name Shared.
        ''' </summary>
        Public Property [Shared]() As TransactionLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat array without a wrapper: three entries serialize as three sibling Request elements
        ''' inside the TransactionLookup element.
        ''' </summary>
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
    
    ''' <summary>
    ''' Response to a transaction lookup, pairing the echoed operation request with one or more
    ''' Transactions result wrappers written as flat sibling elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TransactionLookupResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' One Transactions wrapper per returned result set; it is Nothing when the response
        ''' carries none.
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
    
    ''' <summary>
    ''' Result wrapper for transactions. It carries the request that produced it, paging totals kept
    ''' as text, and the transaction records themselves. SellerListings below has the same shape, so
    ''' paging code for one carries over to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Transactions
        
        ''' <summary>
        ''' The Request type here is distinct from the TransactionLookupRequest used in the
        ''' envelope; it is whatever the response reports back.
        ''' </summary>
        Private requestField As Request
        
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private transactionField() As Transaction
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType nonNegativeInteger tags the XML schema type, but the value stays a String. It
        ''' is never parsed into a number, so callers must convert it themselves, for example
        ''' Integer.Parse("25") gives 25, and must handle Nothing when the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same text-only handling as TotalResults; a value such as "3" must be parsed before it is
        ''' used to decide how many more pages to request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat repeated Transaction elements; the array length equals the number of Transaction
        ''' elements read, and it is Nothing when there are none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Transaction")>  _
        Public Property Transaction() As Transaction()
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single transaction record. Identifiers, names and dates are kept as raw strings. Money
    ''' sits in a TransactionTotals object, while line items and shipments are arrays, each
    ''' serialized inside its own wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Transaction
        
        ''' <summary>
        ''' Identifier kept as text, so its exact characters, including any leading zeros, survive a
        ''' read and write round trip.
        ''' </summary>
        Private transactionIdField As String
        
        Private sellerIdField As String
        
        Private conditionField As String
        
        ''' <summary>
        ''' The date is held as received; no DateTime parsing happens here, so format handling
        ''' belongs to the caller.
        ''' </summary>
        Private transactionDateField As String
        
        ''' <summary>
        ''' Kept as a string beside TransactionDate. The class does not check that the two describe
        ''' the same moment; each is read and written independently.
        ''' </summary>
        Private transactionDateEpochField As String
        
        Private sellerNameField As String
        
        ''' <summary>
        ''' The paying and ordering customer are stored separately and may hold different values;
        ''' neither property depends on the other.
        ''' </summary>
        Private payingCustomerIdField As String
        
        Private orderingCustomerIdField As String
        
        ''' <summary>
        ''' A single totals object rather than an array, so only one Totals element is expected per
        ''' transaction.
        ''' </summary>
        Private totalsField As TransactionTotals
        
        ''' <summary>
        ''' Backing store for the line items; entries arrive from the nested TransactionItem
        ''' elements described on the property below.
        ''' </summary>
        Private transactionItemsField() As TransactionItem
        
        ''' <summary>
        ''' Backing store for the shipments; each entry comes from one Shipment element inside the
        ''' Shipments wrapper.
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
        
        Public Property Totals() As TransactionTotals
            Get
                Return Me.totalsField
            End Get
            Set
                Me.totalsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem gives wrapped output: a TransactionItems element containing one
        ''' TransactionItem element per entry. With IsNullable:=false, a Nothing entry is skipped
        ''' instead of being written as a nil element, so the written count can be smaller than the
        ''' array length.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=false)>  _
        Public Property TransactionItems() As TransactionItem()
            Get
                Return Me.transactionItemsField
            End Get
            Set
                Me.transactionItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The item element name is Shipment, not the class name TransactionShipment, so incoming
        ''' XML must use Shipment elements inside a Shipments wrapper for entries to be read.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Shipment", IsNullable:=false)>  _
        Public Property Shipments() As TransactionShipment()
            Get
                Return Me.shipmentsField
            End Get
            Set
                Me.shipmentsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the five monetary amounts of a transaction, each held as a Price object. The class
    ''' only stores the amounts as received. It computes no relation among them, such as Total
    ''' against Subtotal plus Tax plus ShippingCharge, so any such check must be done by the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TransactionTotals
        
        ''' <summary>
        ''' Nothing when the response omits a Total element; the other four amounts behave the same
        ''' way, independently of one another.
        ''' </summary>
        Private totalField As Price
        
        Private subtotalField As Price
        
        Private taxField As Price
        
        Private shippingChargeField As Price
        
        ''' <summary>
        ''' Stored like the other amounts; whether it is a reduction or an addition is not expressed
        ''' by this class.
        ''' </summary>
        Private promotionField As Price
        
        Public Property Total() As Price
            Get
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
    
    ''' <summary>
    ''' One shipment inside a transaction. It carries a condition and a delivery method as text, the
    ''' identifiers of the items it contains, and the physical packages that were sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TransactionShipment
        
        ''' <summary>
        ''' A separate value from Transaction.Condition; the two are read and written independently
        ''' and nothing keeps them in step.
        ''' </summary>
        Private conditionField As String
        
        Private deliveryMethodField As String
        
        ''' <summary>
        ''' Only item identifiers are stored here, as strings, not TransactionItem objects, so
        ''' finding the matching line item is left to the caller.
        ''' </summary>
        Private shipmentItemsField() As String
        
        Private packagesField() As TransactionShipmentPackage
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As String
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped array: a ShipmentItems element containing TransactionItemId elements, one per
        ''' string. Nothing entries are skipped on output because IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItemId", IsNullable:=false)>  _
        Public Property ShipmentItems() As String()
            Get
                Return Me.shipmentItemsField
            End Get
            Set
                Me.shipmentItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped array of Package elements inside Packages. A shipment with two parcels yields an
        ''' array of length 2, each entry holding its own tracking number and carrier.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Package", IsNullable:=false)>  _
        Public Property Packages() As TransactionShipmentPackage()
            Get
                Return Me.packagesField
            End Get
            Set
                Me.packagesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One shipped parcel, identified by its tracking number and carrier name, both held as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TransactionShipmentPackage
        
        ''' <summary>
        ''' Kept as a string so tracking values with letters or leading zeros are preserved exactly.
        ''' </summary>
        Private trackingNumberField As String
        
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
    
    ''' <summary>
    ''' Request envelope for a seller listing search, with the same layout as TransactionLookup: six
    ''' plain string settings, one Shared request and an array of Request entries, all of type
    ''' SellerListingSearchRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SellerListingSearch
        
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Same role as in TransactionLookup: one request of the entries' type, serialized on its
        ''' own.
        ''' </summary>
        Private sharedField As SellerListingSearchRequest
        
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
        
        ''' <summary>
        ''' Repeated Request elements with no wrapper; Nothing or an empty array writes none.
        ''' </summary>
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
    
    ''' <summary>
    ''' Response to a seller listing search. It returns the same SellerListings wrapper type that
    ''' SellerListingLookupResponse uses, so code that reads listings can handle both responses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SellerListingSearchResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' One SellerListings wrapper per result set, written as flat sibling elements.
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
    ''' Result wrapper for seller listings, shared by the search and lookup responses. It holds the
    ''' echoed request, paging totals as text and the listing records, in the same shape as
    ''' Transactions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SellerListings
        
        Private requestField As Request
        
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private sellerListingField() As SellerListing
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Schema-typed as nonNegativeInteger but stored as a String, so a value like "120" must be
        ''' converted by the caller and may be Nothing if absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be parsed as text, in the same way as TotalResults, before it is used to walk the
        ''' pages.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat repeated SellerListing elements; the array is Nothing when the response contains no
        ''' listings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SellerListing")>  _
        Public Property SellerListing() As SellerListing()
            Get
                Return Me.sellerListingField
            End Get
            Set
                Me.sellerListingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One seller listing record. Product codes, dates, status and quantity are held as strings.
    ''' The two shipping capabilities are Booleans, each paired with a Specified flag so that
    ''' "absent" can be told apart from False. Price and Seller are nested objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SellerListing
        
        Private exchangeIdField As String
        
        Private listingIdField As String
        
        ''' <summary>
        ''' Product codes are strings so leading zeros survive; for example the 13-character code
        ''' "0123456789012" keeps its first zero, which a numeric type would drop to leave 12
        ''' digits.
        ''' </summary>
        Private aSINField As String
        
        Private sKUField As String
        
        ''' <summary>
        ''' The same reasoning applies to UPC and EAN: text keeps the exact digits as received.
        ''' </summary>
        Private uPCField As String
        
        Private eANField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, which alone cannot show whether the element was present;
        ''' willShipExpeditedFieldSpecified carries that information.
        ''' </summary>
        Private willShipExpeditedField As Boolean
        
        ''' <summary>
        ''' XmlSerializer pairs a member named XSpecified with X. On read it is set True only when
        ''' the element appears. On write the element is emitted only if this flag is True, so
        ''' setting WillShipExpedited = True without also setting WillShipExpeditedSpecified = True
        ''' writes nothing.
        ''' </summary>
        Private willShipExpeditedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with willShipInternationalFieldSpecified below by the same Specified convention
        ''' used for the expedited flag.
        ''' </summary>
        Private willShipInternationalField As Boolean
        
        Private willShipInternationalFieldSpecified As Boolean
        
        Private titleField As String
        
        Private priceField As Price
        
        Private startDateField As String
        
        Private endDateField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Quantity is text, not an integer; convert it before doing arithmetic, and handle Nothing
        ''' when the element is missing.
        ''' </summary>
        Private quantityField As String
        
        Private conditionField As String
        
        Private subConditionField As String
        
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
        ''' XmlIgnore keeps the flag itself out of the XML; it only controls whether
        ''' WillShipExpedited is written, and it reports whether that element was read.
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
        ''' The same Specified handling applies to WillShipInternational; leaving this False omits
        ''' the element even when the value is True.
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
        
        Public Property Price() As Price
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Start and end dates are raw strings with no parsing or ordering check between them.
        ''' </summary>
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
        
        ''' <summary>
        ''' Nested Seller object, Nothing when the listing carries no Seller element.
        ''' </summary>
        Public Property Seller() As Seller
            Get
                Return Me.sellerField
            End Get
            Set
                Me.sellerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request envelope for a seller listing lookup, laid out like the search envelope but using
    ''' SellerListingLookupRequest for both Shared and each Request entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SellerListingLookup
        
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As SellerListingLookupRequest
        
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
        
        ''' <summary>
        ''' Each array entry becomes one sibling Request element; the serializer does not add a
        ''' wrapper.
        ''' </summary>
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
    
    ''' <summary>
    ''' Response to a seller listing lookup. It reuses the SellerListings wrapper, so results look
    ''' the same as those of a search.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SellerListingLookupResponse
        
        Private operationRequestField As OperationRequest
        
        Private sellerListingsField() As SellerListings
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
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
    ''' Request envelope for a tag lookup. It has the same six string settings, with
    ''' TagLookupRequest as the type of Shared and of each Request entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TagLookup
        
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As TagLookupRequest
        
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
        
        ''' <summary>
        ''' Flat Request elements, one per array entry, placed directly in the TagLookup element.
        ''' </summary>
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
    
    ''' <summary>
    ''' Response to a tag lookup, holding the echoed operation request and the returned Tags groups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class TagLookupResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Tags resolves through the Imports alias at the top of the file to the Tags class in the
        ''' Amazon02 namespace, not to a type declared here; renaming or removing that alias changes
        ''' which type this field uses.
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
        
        ''' <summary>
        ''' Flat repeated Tags elements; the property shares its name with its element type, and the
        ''' element name is set explicitly to Tags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Tags")>  _
        Public Property Tags() As Tags()
            Get
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Container that carries several operation requests in one message, with one optional slot per
    ''' operation type. Each property is independent: setting one neither clears nor checks another.
    ''' A slot left Nothing is simply not written, so a batch holding only ItemSearch and CartGet
    ''' serializes just those two child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class MultiOperation
        
        ''' <summary>
        ''' Every field starts as Nothing; only the operations assigned by the caller become
        ''' elements in the serialized batch.
        ''' </summary>
        Private helpField As Help
        
        Private itemSearchField As ItemSearch
        
        Private itemLookupField As ItemLookup
        
        Private listSearchField As ListSearch
        
        Private listLookupField As ListLookup
        
        Private customerContentSearchField As CustomerContentSearch
        
        Private customerContentLookupField As CustomerContentLookup
        
        Private similarityLookupField As SimilarityLookup
        
        Private sellerLookupField As SellerLookup
        
        Private cartGetField As CartGet
        
        Private cartAddField As CartAdd
        
        Private cartCreateField As CartCreate
        
        Private cartModifyField As CartModify
        
        Private cartClearField As CartClear
        
        ''' <summary>
        ''' The three envelope classes defined above (TransactionLookup, SellerListingSearch and
        ''' SellerListingLookup), plus TagLookup, plug into this container through these fields,
        ''' like the operation types defined elsewhere.
        ''' </summary>
        Private transactionLookupField As TransactionLookup
        
        Private sellerListingSearchField As SellerListingSearch
        
        Private sellerListingLookupField As SellerListingLookup
        
        Private tagLookupField As TagLookup
        
        Private browseNodeLookupField As BrowseNodeLookup
        
        Public Property Help() As Help
            Get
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
        
        ''' <summary>
        ''' Holds a TransactionLookup envelope; its own Shared and Request contents are serialized
        ''' inside this slot's element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last slot in the batch; like the others, it holds at most one envelope, so sending two
        ''' lookups of the same kind means putting several Request entries inside that one envelope.
        ''' </summary>
        Public Property BrowseNodeLookup() As BrowseNodeLookup
            Get
                Return Me.browseNodeLookupField
            End Get
            Set
                Me.browseNodeLookupField = value
            End Set
        End Property
    End Class
    
End Namespace
