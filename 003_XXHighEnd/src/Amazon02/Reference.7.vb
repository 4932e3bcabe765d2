' Defines the data shapes that XmlSerializer reads and writes for a set of web-service operations:
' cart create, modify and clear, transaction lookup, seller listing search and lookup, tag lookup
' and vehicle search. Each operation wrapper holds the same six string settings, one Shared
' element and a repeated Request element, both of an operation-specific request type. Each
' response class pairs an OperationRequest with an array of results. Results form trees:
' Transactions hold Transaction entries with totals, items and shipments that carry packages, and
' SellerListings hold SellerListing entries. Objects share no state, and no call order is needed
' beyond keeping the Specified flags in step with their booleans.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Price = XXHighEnd.Amazon01.Price

Namespace Amazon02
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class CartCreate
        Inherits Object
        
        ''' <summary>
        ''' First of six string settings that every operation wrapper in this file declares in the
        ''' same order. XmlSerializer writes public properties in declaration order, so moving a
        ''' property changes the element order on the wire. A value of Nothing leaves the element
        ''' out, and nothing here trims or validates it.
        ''' </summary>
        Private marketplaceDomainField As String
        
        ''' <summary>
        ''' Kept as plain text in memory and written as plain element text. Because the class is
        ''' marked Serializable, formatters that copy private fields will copy this one too, so
        ''' renaming a field changes that serialized form.
        ''' </summary>
        Private aWSAccessKeyIdField As String
        
        ''' <summary>
        ''' Stored exactly as assigned. No format or length check happens in this class, so any rule
        ''' about the value has to be enforced by whoever fills the object.
        ''' </summary>
        Private subscriptionIdField As String
        
        ''' <summary>
        ''' Stored the same way as the other settings. An empty string is still written as an empty
        ''' element, while Nothing writes no element at all, so the two are not the same on the
        ''' wire.
        ''' </summary>
        Private associateTagField As String
        
        ''' <summary>
        ''' Typed as String rather than Boolean, so any text passes through unchanged. A caller who
        ''' wants a flag must write the exact text the receiver expects, because nothing converts it
        ''' here.
        ''' </summary>
        Private validateField As String
        
        ''' <summary>
        ''' Also a free-form string with no conversion. Its value is not applied to the text of the
        ''' other properties by this class; escaping on output is done by XmlSerializer in the usual
        ''' way.
        ''' </summary>
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' A single request of the same type used by the Request array. It is written as one
        ''' element named Shared, before any Request elements, because its property is declared
        ''' first.
        ''' </summary>
        Private sharedField As CartCreateRequest
        
        ''' <summary>
        ''' An array with no wrapper element. XmlElementAttribute("Request") on the property makes
        ''' each entry a sibling element named Request. A Nothing or empty array writes none, and
        ''' the field starts as Nothing until a caller or the deserializer assigns it.
        ''' </summary>
        Private requestField() As CartCreateRequest
        
        '''<remarks/>
        Public Property MarketplaceDomain() As String
            Get
                ' Returns the stored reference as is, with no lazy creation, so the result is
                ' Nothing until something sets it.
                Return Me.marketplaceDomainField
            End Get
            Set
                ' Stores whatever is passed, including Nothing, with no validation and no change
                ' notification.
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As CartCreateRequest
            Get
                ' The property is written [Shared] because Shared is a Visual Basic keyword. The
                ' brackets only escape the name; the XML element is still named Shared.
                Return Me.sharedField
            End Get
            Set
                ' Replaces the whole request object. Because request types are classes, later
                ' edits to the assigned object are seen through this property.
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartCreateRequest()
            Get
                ' Returns the array itself, not a copy, so changing an element through the result
                ' changes what this wrapper will serialize.
                Return Me.requestField
            End Get
            Set
                ' Assigning a new array replaces the old one wholesale. To add one request, build
                ' a larger array and assign it, because nothing here resizes in place.
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class CartCreateResponse
        Inherits Object
        
        ''' <summary>
        ''' The echo of the call that comes back with each response. Its type is defined elsewhere.
        ''' It is written before the results because its property is declared first.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Results are repeated Cart elements with no wrapper. When a response has no Cart element,
        ''' the field can stay Nothing, so readers should test it before indexing.
        ''' </summary>
        Private cartField() As Cart
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                ' Plain pass-through getter. A response read from XML fills this through the
                ' setter, so its value reflects exactly what was in the message.
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                ' Returns the live array. Code that loops over it must allow for Nothing as well
                ' as for zero entries.
                Return Me.cartField
            End Get
            Set
                ' The deserializer uses this setter to store the parsed Cart array. Setting it by
                ' hand is only needed when building a response in code, for example in tests.
                Me.cartField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class CartModify
        Inherits Object
        
        ''' <summary>
        ''' Same six-setting header as the create wrapper, repeated field by field. Changing how one
        ''' wrapper treats these settings means changing every wrapper in this file.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Holds one CartModifyRequest. It is the same type as each Request entry, so one object
        ''' can be assigned to both, and the two properties will then share that instance.
        ''' </summary>
        Private sharedField As CartModifyRequest
        
        ''' <summary>
        ''' Each entry becomes its own Request element. Order in the array is the order in the XML,
        ''' so index 0 is written first.
        ''' </summary>
        Private requestField() As CartModifyRequest
        
        '''<remarks/>
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As CartModifyRequest
            Get
                ' Returns the stored CartModifyRequest reference; no default instance is created.
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartModifyRequest()
            Get
                ' Returns the live array of modify requests, so any code that changes it after
                ' assignment also changes what will be serialized.
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class CartModifyResponse
        Inherits Object
        
        ''' <summary>
        ''' Same shape as the create response: an OperationRequest followed by repeated Cart
        ''' elements.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Carts returned after a modify. Typed the same as in the other cart responses, so code
        ''' that reads carts can accept any of the three.
        ''' </summary>
        Private cartField() As Cart
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                ' Gives back the stored Cart array unchanged; it can be Nothing when the response
                ' held no Cart element.
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class CartClear
        Inherits Object
        
        ''' <summary>
        ''' Header settings again, identical in name and order to the other wrappers, which lets
        ''' calling code fill them with the same routine for every operation.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' A single CartClearRequest written as the Shared element.
        ''' </summary>
        Private sharedField As CartClearRequest
        
        ''' <summary>
        ''' Zero or more CartClearRequest entries, each serialized as a separate Request element
        ''' directly under the wrapper.
        ''' </summary>
        Private requestField() As CartClearRequest
        
        '''<remarks/>
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As CartClearRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartClearRequest()
            Get
                ' Returns the request array reference; an empty array and Nothing both produce no
                ' Request elements when written.
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class CartClearResponse
        Inherits Object
        
        ''' <summary>
        ''' Response echo, held and exposed the same way as in the other responses.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Cart results for a clear, repeated without a wrapper element under the name Cart.
        ''' </summary>
        Private cartField() As Cart
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                ' Pass-through getter for the Cart array; entries are whatever the deserializer
                ' built and are not checked here.
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TransactionLookup
        Inherits Object
        
        ''' <summary>
        ''' Start of the shared header settings for the transaction lookup wrapper; all six are
        ''' strings and all are optional on write.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' The Shared TransactionLookupRequest, written once ahead of the repeated requests.
        ''' </summary>
        Private sharedField As TransactionLookupRequest
        
        ''' <summary>
        ''' TransactionLookupRequest entries. Each becomes a Request element, so two entries give
        ''' two sibling Request elements.
        ''' </summary>
        Private requestField() As TransactionLookupRequest
        
        '''<remarks/>
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As TransactionLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As TransactionLookupRequest()
            Get
                ' Returns the array reference itself; readers get the same instance the setter
                ' stored.
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TransactionLookupResponse
        Inherits Object
        
        ''' <summary>
        ''' Echo of the lookup call, of the OperationRequest type used by every response in this
        ''' file.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Results come as repeated Transactions elements, each a page-style container of its own
        ''' totals and Transaction entries.
        ''' </summary>
        Private transactionsField() As Transactions
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Transactions")>  _
        Public Property Transactions() As Transactions()
            Get
                ' Returns the stored array, which can be Nothing when the message had no
                ' Transactions element.
                Return Me.transactionsField
            End Get
            Set
                Me.transactionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class Transactions
        Inherits Object
        
        ''' <summary>
        ''' The Request element inside a result container, typed as Request. That type is distinct
        ''' from the operation-specific request types used in the wrappers.
        ''' </summary>
        Private requestField As Request
        
        ''' <summary>
        ''' Declared as String with DataType nonNegativeInteger. XmlSerializer maps that XML integer
        ''' type to String, so the type must stay String for the serializer to be built. Callers
        ''' parse it, for example "42" becomes 42, and text that is not a number fails only at that
        ''' parse.
        ''' </summary>
        Private totalResultsField As String
        
        ''' <summary>
        ''' Same string-backed nonNegativeInteger mapping as TotalResults. Nothing here relates the
        ''' two values, so a page count of "3" is not checked against the result count.
        ''' </summary>
        Private totalPagesField As String
        
        ''' <summary>
        ''' Transaction entries repeated directly under this container with no wrapper. Their count
        ''' can differ from TotalResults, because nothing links the two.
        ''' </summary>
        Private transactionField() As Transaction
        
        '''<remarks/>
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                ' Returns the raw text as received; no trimming or numeric conversion takes place.
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Transaction")>  _
        Public Property Transaction() As Transaction()
            Get
                ' Returns the stored Transaction array, or Nothing when no Transaction element was
                ' present.
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class Transaction
        Inherits Object
        
        ''' <summary>
        ''' Identifiers and dates in this class are plain strings, passed through exactly as the XML
        ''' carried them.
        ''' </summary>
        Private transactionIdField As String
        
        Private sellerIdField As String
        
        Private conditionField As String
        
        ''' <summary>
        ''' The date is kept as unparsed text. Any conversion to a date value, and handling of its
        ''' format, belongs to the caller.
        ''' </summary>
        Private transactionDateField As String
        
        ''' <summary>
        ''' A second form of the same moment, also unparsed text. No check keeps it consistent with
        ''' TransactionDate, so the two can disagree if the source data does.
        ''' </summary>
        Private transactionDateEpochField As String
        
        Private sellerNameField As String
        
        Private payingCustomerIdField As String
        
        Private orderingCustomerIdField As String
        
        ''' <summary>
        ''' One TransactionTotals object, not an array. It can be Nothing when the element is
        ''' absent.
        ''' </summary>
        Private totalsField As TransactionTotals
        
        ''' <summary>
        ''' Uses XmlArrayItemAttribute, so unlike the Request arrays this one is wrapped: a
        ''' TransactionItems element containing one TransactionItem element per entry.
        ''' IsNullable:=False means Nothing entries are not written as nil elements.
        ''' </summary>
        Private transactionItemsField() As TransactionItem
        
        ''' <summary>
        ''' Wrapped the same way: a Shipments element holding Shipment elements. Each maps to a
        ''' TransactionShipment, whose class name differs from the XML item name.
        ''' </summary>
        Private shipmentsField() As TransactionShipment
        
        '''<remarks/>
        Public Property TransactionId() As String
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDate() As String
            Get
                Return Me.transactionDateField
            End Get
            Set
                Me.transactionDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDateEpoch() As String
            Get
                Return Me.transactionDateEpochField
            End Get
            Set
                Me.transactionDateEpochField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerName() As String
            Get
                Return Me.sellerNameField
            End Get
            Set
                Me.sellerNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PayingCustomerId() As String
            Get
                Return Me.payingCustomerIdField
            End Get
            Set
                Me.payingCustomerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderingCustomerId() As String
            Get
                Return Me.orderingCustomerIdField
            End Get
            Set
                Me.orderingCustomerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Totals() As TransactionTotals
            Get
                Return Me.totalsField
            End Get
            Set
                Me.totalsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=false)>  _
        Public Property TransactionItems() As TransactionItem()
            Get
                ' Returns the stored array. Its entries are of the TransactionItem type defined
                ' elsewhere.
                Return Me.transactionItemsField
            End Get
            Set
                Me.transactionItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Shipment", IsNullable:=false)>  _
        Public Property Shipments() As TransactionShipment()
            Get
                ' Returns the shipment array unchanged; Nothing and empty are both possible and
                ' mean no Shipment data was supplied.
                Return Me.shipmentsField
            End Get
            Set
                Me.shipmentsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TransactionTotals
        Inherits Object
        
        ''' <summary>
        ''' Every Price in this file is the type imported by alias from the Amazon01 namespace, so
        ''' both namespaces share one Price class instead of declaring their own.
        ''' </summary>
        Private totalField As Price
        
        ''' <summary>
        ''' Held as a separate Price. No arithmetic in this class links Subtotal, Tax,
        ''' ShippingCharge, Promotion and Total, so a mismatch in the data passes through unchanged.
        ''' </summary>
        Private subtotalField As Price
        
        Private taxField As Price
        
        Private shippingChargeField As Price
        
        ''' <summary>
        ''' Promotion is one more Price value with no sign handling here. Whether it is stored as a
        ''' positive or negative amount depends entirely on the data received.
        ''' </summary>
        Private promotionField As Price
        
        '''<remarks/>
        Public Property Total() As Price
            Get
                ' Returns the Price reference directly; changing its members changes this object's
                ' total too.
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subtotal() As Price
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tax() As Price
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingCharge() As Price
            Get
                Return Me.shippingChargeField
            End Get
            Set
                Me.shippingChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Promotion() As Price
            Get
                Return Me.promotionField
            End Get
            Set
                Me.promotionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TransactionShipment
        Inherits Object
        
        ''' <summary>
        ''' Condition is a free string, the same as the field of that name on Transaction; neither
        ''' is checked against the other.
        ''' </summary>
        Private conditionField As String
        
        Private deliveryMethodField As String
        
        ''' <summary>
        ''' A wrapped list of plain strings. Each entry is written as a TransactionItemId element
        ''' inside a ShipmentItems element. No code here checks these ids against the parent's
        ''' TransactionItems.
        ''' </summary>
        Private shipmentItemsField() As String
        
        ''' <summary>
        ''' Wrapped list of TransactionShipmentPackage objects, written as Package elements inside a
        ''' Packages element.
        ''' </summary>
        Private packagesField() As TransactionShipmentPackage
        
        '''<remarks/>
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryMethod() As String
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItemId", IsNullable:=false)>  _
        Public Property ShipmentItems() As String()
            Get
                ' Returns the id strings as stored; readers should allow for Nothing when the
                ' element was absent.
                Return Me.shipmentItemsField
            End Get
            Set
                Me.shipmentItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Package", IsNullable:=false)>  _
        Public Property Packages() As TransactionShipmentPackage()
            Get
                ' Returns the package array; each entry carries only a tracking number and a
                ' carrier name.
                Return Me.packagesField
            End Get
            Set
                Me.packagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TransactionShipmentPackage
        Inherits Object
        
        ''' <summary>
        ''' Kept as text, so leading zeros or letters in a tracking number survive unchanged.
        ''' </summary>
        Private trackingNumberField As String
        
        ''' <summary>
        ''' Free-form carrier text with no fixed list of allowed values in this class.
        ''' </summary>
        Private carrierNameField As String
        
        '''<remarks/>
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CarrierName() As String
            Get
                Return Me.carrierNameField
            End Get
            Set
                Me.carrierNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class SellerListingSearch
        Inherits Object
        
        ''' <summary>
        ''' Header settings for the seller listing search wrapper, declared in the same order as for
        ''' every other operation here.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' One SellerListingSearchRequest written as Shared before the Request elements.
        ''' </summary>
        Private sharedField As SellerListingSearchRequest
        
        ''' <summary>
        ''' Repeated SellerListingSearchRequest entries, each a Request element, in array order.
        ''' </summary>
        Private requestField() As SellerListingSearchRequest
        
        '''<remarks/>
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As SellerListingSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SellerListingSearchRequest()
            Get
                ' Returns the live request array, the same instance that was last assigned.
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class SellerListingSearchResponse
        Inherits Object
        
        ''' <summary>
        ''' Echo element for the search call.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Results are repeated SellerListings containers. Each has its own totals and listing
        ''' array.
        ''' </summary>
        Private sellerListingsField() As SellerListings
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SellerListings")>  _
        Public Property SellerListings() As SellerListings()
            Get
                ' Returns the SellerListings array or Nothing; each container is read on its own.
                Return Me.sellerListingsField
            End Get
            Set
                Me.sellerListingsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class SellerListings
        Inherits Object
        
        ''' <summary>
        ''' Echo of the request inside each result container, typed as the shared Request class.
        ''' </summary>
        Private requestField As Request
        
        ''' <summary>
        ''' String-backed nonNegativeInteger, as in Transactions. Keep it String, because
        ''' XmlSerializer maps that XML type to String, and parse it where it is used.
        ''' </summary>
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        ''' <summary>
        ''' SellerListing entries, repeated directly under the container with no wrapper element.
        ''' </summary>
        Private sellerListingField() As SellerListing
        
        '''<remarks/>
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SellerListing")>  _
        Public Property SellerListing() As SellerListing()
            Get
                ' Returns the listing array as stored; its length is not tied to TotalResults.
                Return Me.sellerListingField
            End Get
            Set
                Me.sellerListingField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class SellerListing
        Inherits Object
        
        ''' <summary>
        ''' Identifier strings here, like ExchangeId, ListingId, ASIN, SKU, UPC and EAN, are kept as
        ''' text. Codes with leading zeros therefore keep them, which a numeric type would drop.
        ''' </summary>
        Private exchangeIdField As String
        
        Private listingIdField As String
        
        ''' <summary>
        ''' Stored exactly as received; no format or check-digit validation happens in this class.
        ''' </summary>
        Private aSINField As String
        
        Private sKUField As String
        
        Private uPCField As String
        
        Private eANField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, so False alone cannot show whether the element was present.
        ''' The paired Specified field below records that.
        ''' </summary>
        Private willShipExpeditedField As Boolean
        
        ''' <summary>
        ''' XmlSerializer follows the NameSpecified convention: on read it sets this True when the
        ''' element appears, and on write it emits WillShipExpedited only when this is True. Setting
        ''' WillShipExpedited without setting this flag leaves the value out of the XML.
        ''' </summary>
        Private willShipExpeditedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same presence problem as WillShipExpedited: False cannot be told apart from a missing
        ''' element without the paired flag.
        ''' </summary>
        Private willShipInternationalField As Boolean
        
        ''' <summary>
        ''' Presence flag for WillShipInternational, driven by the same serializer convention. A
        ''' True value set while this flag is False is not written.
        ''' </summary>
        Private willShipInternationalFieldSpecified As Boolean
        
        Private titleField As String
        
        ''' <summary>
        ''' Uses the Price type aliased from the Amazon01 namespace. Inside this class the property
        ''' is also named Price, and the As clause still resolves to that aliased type.
        ''' </summary>
        Private priceField As Price
        
        Private startDateField As String
        
        Private endDateField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' Quantity is text rather than a number, so a value such as "5" must be parsed by the
        ''' caller and bad text fails only then.
        ''' </summary>
        Private quantityField As String
        
        Private conditionField As String
        
        Private subConditionField As String
        
        ''' <summary>
        ''' A single Seller object of a type defined elsewhere; it is Nothing when the listing
        ''' carried no Seller element.
        ''' </summary>
        Private sellerField As Seller
        
        '''<remarks/>
        Public Property ExchangeId() As String
            Get
                Return Me.exchangeIdField
            End Get
            Set
                Me.exchangeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListingId() As String
            Get
                Return Me.listingIdField
            End Get
            Set
                Me.listingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SKU() As String
            Get
                Return Me.sKUField
            End Get
            Set
                Me.sKUField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UPC() As String
            Get
                Return Me.uPCField
            End Get
            Set
                Me.uPCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EAN() As String
            Get
                Return Me.eANField
            End Get
            Set
                Me.eANField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WillShipExpedited() As Boolean
            Get
                ' Returns the stored flag. Check WillShipExpeditedSpecified first, because a False
                ' here can also mean the element was missing.
                Return Me.willShipExpeditedField
            End Get
            Set
                ' Setting only this value is not enough to serialize it;
                ' WillShipExpeditedSpecified must also be True.
                Me.willShipExpeditedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WillShipExpeditedSpecified() As Boolean
            Get
                ' XmlIgnoreAttribute keeps this flag from being written as an element of its own.
                ' The serializer still reads and sets it by naming convention.
                Return Me.willShipExpeditedFieldSpecified
            End Get
            Set
                ' The deserializer calls this with True when it finds the matching element. When
                ' building a listing by hand, set it together with WillShipExpedited.
                Me.willShipExpeditedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WillShipInternational() As Boolean
            Get
                Return Me.willShipInternationalField
            End Get
            Set
                Me.willShipInternationalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WillShipInternationalSpecified() As Boolean
            Get
                Return Me.willShipInternationalFieldSpecified
            End Get
            Set
                Me.willShipInternationalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Price() As Price
            Get
                ' Returns the aliased Price reference stored for this listing; it is not copied.
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As String
            Get
                ' Returns the raw quantity text with no conversion.
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubCondition() As String
            Get
                Return Me.subConditionField
            End Get
            Set
                Me.subConditionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Seller() As Seller
            Get
                Return Me.sellerField
            End Get
            Set
                Me.sellerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class SellerListingLookup
        Inherits Object
        
        ''' <summary>
        ''' Header settings for the seller listing lookup wrapper, the same six strings in the same
        ''' order.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' One SellerListingLookupRequest serialized as the Shared element.
        ''' </summary>
        Private sharedField As SellerListingLookupRequest
        
        ''' <summary>
        ''' SellerListingLookupRequest entries, each written as its own Request element.
        ''' </summary>
        Private requestField() As SellerListingLookupRequest
        
        '''<remarks/>
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As SellerListingLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class SellerListingLookupResponse
        Inherits Object
        
        ''' <summary>
        ''' Echo element for the lookup call.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Shares the SellerListings result type with the search response, so the same reading code
        ''' serves both operations.
        ''' </summary>
        Private sellerListingsField() As SellerListings
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TagLookup
        Inherits Object
        
        ''' <summary>
        ''' Header settings for the tag lookup wrapper; the getters and setters are plain
        ''' pass-throughs with no checks.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' The single TagLookupRequest written under the name Shared.
        ''' </summary>
        Private sharedField As TagLookupRequest
        
        ''' <summary>
        ''' Repeated TagLookupRequest entries, serialized as sibling Request elements in array
        ''' order.
        ''' </summary>
        Private requestField() As TagLookupRequest
        
        '''<remarks/>
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As TagLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class TagLookupResponse
        Inherits Object
        
        ''' <summary>
        ''' Echo element for the tag lookup call.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Results are repeated Tags elements of a type defined elsewhere, with no wrapper element
        ''' around them.
        ''' </summary>
        Private tagsField() As Tags
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Tags")>  _
        Public Property Tags() As Tags()
            Get
                ' Returns the Tags array or Nothing, exactly as deserialized or last assigned.
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Partial Public NotInheritable Class VehicleSearch
        Inherits Object
        
        ''' <summary>
        ''' Header settings for the vehicle search wrapper, matching the other wrappers so every
        ''' operation can be filled the same way.
        ''' </summary>
        Private marketplaceDomainField As String
        
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' One VehicleSearchRequest written as Shared, ahead of the repeated requests.
        ''' </summary>
        Private sharedField As VehicleSearchRequest
        
        ''' <summary>
        ''' VehicleSearchRequest entries. XmlElementAttribute("Request") writes each as a separate
        ''' Request element, and a Nothing array writes none.
        ''' </summary>
        Private requestField() As VehicleSearchRequest
        
        '''<remarks/>
        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As VehicleSearchRequest
            Get
                ' Returns the Shared request reference; it is Nothing until set.
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As VehicleSearchRequest()
            Get
                ' Returns the live array, so changes made through it appear in the next
                ' serialization.
                Return Me.requestField
            End Get
            Set
                ' Replaces the entire request array; the previous array is no longer referenced by
                ' this wrapper.
                Me.requestField = value
            End Set
        End Property
    End Class
    
End Namespace
