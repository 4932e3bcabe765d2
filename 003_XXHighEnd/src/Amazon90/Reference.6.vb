' Defines the XML-serializable request and response classes for the web service's customer
' content, similarity, seller and cart operations, and holds only data. A request wrapper such as
' CustomerContentSearch or CartCreate carries six string header values, one Shared request object
' and an array of Request objects. A response wrapper carries an OperationRequest plus an array of
' result containers (Customers, Items, Sellers or Cart), which nest further into Customer,
' CartItems and product lists. XmlSerializer turns a filled request wrapper into elements named
' after its properties, and turns response XML back into these objects, leaving a field Nothing
' when its element is absent. Nothing here validates or converts values, so checks for empty,
' missing or malformed data fall to the calling code.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Price = XXHighEnd.Amazon01.Price
Imports XXHighEnd.Amazon02

Namespace Amazon90

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CustomerContentSearch

        ''' <summary>
        ''' Request wrapper for a customer content search. XmlSerializer writes each property that
        ''' is not Nothing as a child element named after the property, qualified with the service
        ''' namespace from the XmlType attribute. Renaming a property therefore changes the XML that
        ''' is sent, and a property left Nothing produces no element at all rather than an empty
        ''' one.
        ''' </summary>
        Private marketplaceDomainField As String

        ''' <summary>
        ''' Held and serialized as plain element text exactly as set; nothing here checks that it is
        ''' non-empty before a request goes out.
        ''' </summary>
        Private aWSAccessKeyIdField As String

        ''' <summary>
        ''' Optional header value; when it is left Nothing the element is simply missing from the
        ''' serialized request.
        ''' </summary>
        Private subscriptionIdField As String

        ''' <summary>
        ''' Passed through unchanged like the other header strings; this class applies no format or
        ''' length rule to it.
        ''' </summary>
        Private associateTagField As String

        ''' <summary>
        ''' Typed as String rather than Boolean, so whatever text the caller assigns is written
        ''' verbatim; no conversion or range check happens here.
        ''' </summary>
        Private validateField As String

        ''' <summary>
        ''' Also a raw string. Option Strict Off lets callers assign non-string values and have them
        ''' converted implicitly, but the text placed on the wire is whatever that conversion
        ''' produces.
        ''' </summary>
        Private xMLEscapingField As String

        ''' <summary>
        ''' A single request object written as one Shared element; it is independent of the Request
        ''' array below, and either one may be Nothing.
        ''' </summary>
        Private sharedField As CustomerContentSearchRequest

        ''' <summary>
        ''' Backing array for the repeated Request elements; its order is the order the elements
        ''' appear in the XML.
        ''' </summary>
        Private requestField() As CustomerContentSearchRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set(ByVal value As String)
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set(ByVal value As String)
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                Me.subscriptionIdField = value
            End Set
        End Property

        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property

        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property

        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set(ByVal value As String)
                Me.xMLEscapingField = value
            End Set
        End Property

        ''' <summary>
        ''' Brackets are needed because Shared is a Visual Basic keyword; the serialized element
        ''' name is still Shared, taken from the property name without the brackets.
        ''' </summary>
        Public Property [Shared]() As CustomerContentSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set(ByVal value As CustomerContentSearchRequest)
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement flattens the array into sibling elements with no wrapper element. For
        ''' example, an array of two requests becomes two consecutive Request elements directly
        ''' inside CustomerContentSearch, and reading three such siblings produces an array of
        ''' length 3. Because the result can also be Nothing, check it before indexing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
        Public Property Request() As CustomerContentSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As CustomerContentSearchRequest())
                Me.requestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CustomerContentSearchResponse

        ''' <summary>
        ''' Response to a customer content search: the echoed OperationRequest plus the Customers
        ''' result blocks, each filled by XmlSerializer from the matching child element.
        ''' </summary>
        Private operationRequestField As OperationRequest

        Private customersField() As Customers

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set(ByVal value As OperationRequest)
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Each Customers element in the response becomes one array entry, in document order. The
        ''' property is set only from the elements actually present, so a caller reading
        ''' Customers(0) must first confirm the array exists and is not empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Customers")> _
        Public Property Customers() As Customers()
            Get
                Return Me.customersField
            End Get
            Set(ByVal value As Customers())
                Me.customersField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class Customers

        ''' <summary>
        ''' Result block shared by both customer content responses: the Request it answers, two
        ''' counts kept as text, and the matching Customer records.
        ''' </summary>
        Private requestField As Request

        Private totalResultsField As String

        Private totalPagesField As String

        Private customerField() As Customer

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As Request)
                Me.requestField = value
            End Set
        End Property

        ''' <summary>
        ''' The schema type nonNegativeInteger is attached, yet the property stays a String, so
        ''' callers parse it themselves. For example, the text "25" needs Integer.Parse to become
        ''' 25, and a missing element leaves Nothing, which should be checked before parsing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set(ByVal value As String)
                Me.totalResultsField = value
            End Set
        End Property

        ''' <summary>
        ''' Same text-held count as TotalResults. Nothing here links the two values or checks that
        ''' one is consistent with the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set(ByVal value As String)
                Me.totalPagesField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened like the other arrays: each Customer element maps to one entry with no
        ''' surrounding wrapper. If a block has no Customer elements, this can be Nothing rather
        ''' than an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Customer")> _
        Public Property Customer() As Customer()
            Get
                Return Me.customerField
            End Get
            Set(ByVal value As Customer())
                Me.customerField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class Customer

        ''' <summary>
        ''' One customer record. Every scalar member is a String, so identifiers, dates and names
        ''' reach callers exactly as the XML held them.
        ''' </summary>
        Private customerIdField As String

        Private nicknameField As String

        ''' <summary>
        ''' The birthday is plain text with no date parsing here; any format checking or conversion
        ''' to Date must be done by the code that reads it.
        ''' </summary>
        Private birthdayField As String

        Private wishListIdField As String

        ''' <summary>
        ''' Nested object that is Nothing when the Location element is absent, so check it before
        ''' reading City, State or Country.
        ''' </summary>
        Private locationField As CustomerLocation

        ''' <summary>
        ''' An array of CustomerReviews containers, not of single reviews, so each entry may itself
        ''' hold several reviews.
        ''' </summary>
        Private customerReviewsField() As CustomerReviews

        ''' <summary>
        ''' A single Tags object rather than an array; a repeated Tags element would not fit this
        ''' shape.
        ''' </summary>
        Private tagsField As Tags

        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set(ByVal value As String)
                Me.customerIdField = value
            End Set
        End Property

        Public Property Nickname() As String
            Get
                Return Me.nicknameField
            End Get
            Set(ByVal value As String)
                Me.nicknameField = value
            End Set
        End Property

        Public Property Birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set(ByVal value As String)
                Me.birthdayField = value
            End Set
        End Property

        Public Property WishListId() As String
            Get
                Return Me.wishListIdField
            End Get
            Set(ByVal value As String)
                Me.wishListIdField = value
            End Set
        End Property

        Public Property Location() As CustomerLocation
            Get
                Return Me.locationField
            End Get
            Set(ByVal value As CustomerLocation)
                Me.locationField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array: each CustomerReviews element under Customer adds one entry, with no
        ''' enclosing wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReviews")> _
        Public Property CustomerReviews() As CustomerReviews()
            Get
                Return Me.customerReviewsField
            End Get
            Set(ByVal value As CustomerReviews())
                Me.customerReviewsField = value
            End Set
        End Property

        Public Property Tags() As Tags
            Get
                Return Me.tagsField
            End Get
            Set(ByVal value As Tags)
                Me.tagsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CustomerLocation

        ''' <summary>
        ''' Location parts held as four independent free-text strings. None is required, and nothing
        ''' here derives one from another, so any mix of them can be Nothing.
        ''' </summary>
        Private userDefinedLocationField As String

        Private cityField As String

        Private stateField As String

        Private countryField As String

        Public Property UserDefinedLocation() As String
            Get
                Return Me.userDefinedLocationField
            End Get
            Set(ByVal value As String)
                Me.userDefinedLocationField = value
            End Set
        End Property

        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(ByVal value As String)
                Me.cityField = value
            End Set
        End Property

        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set(ByVal value As String)
                Me.stateField = value
            End Set
        End Property

        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(ByVal value As String)
                Me.countryField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CustomerContentLookup

        ''' <summary>
        ''' Request wrapper for a customer content lookup. Its header layout matches
        ''' CustomerContentSearch, but Shared and Request are typed as CustomerContentLookupRequest,
        ''' so the compiler rejects a search request placed here and the serializer writes lookup
        ''' parameters only.
        ''' </summary>
        Private marketplaceDomainField As String

        ''' <summary>
        ''' Serialized verbatim as its own element, the same way as in the other request wrappers;
        ''' each wrapper keeps its own copy, so one object's value does not update another's.
        ''' </summary>
        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        Private sharedField As CustomerContentLookupRequest

        Private requestField() As CustomerContentLookupRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set(ByVal value As String)
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set(ByVal value As String)
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                Me.subscriptionIdField = value
            End Set
        End Property

        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property

        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property

        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set(ByVal value As String)
                Me.xMLEscapingField = value
            End Set
        End Property

        ''' <summary>
        ''' Bracketed because Shared is a keyword; serializes as one Shared element holding lookup
        ''' parameters, or nothing when left Nothing.
        ''' </summary>
        Public Property [Shared]() As CustomerContentLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set(ByVal value As CustomerContentLookupRequest)
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Each array entry becomes a separate Request sibling element in array order; an empty or
        ''' Nothing array writes no Request elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
        Public Property Request() As CustomerContentLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As CustomerContentLookupRequest())
                Me.requestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CustomerContentLookupResponse

        ''' <summary>
        ''' Response to a customer content lookup. It reuses the Customers type from the search
        ''' response, so code that walks customer results can serve both operations.
        ''' </summary>
        Private operationRequestField As OperationRequest

        Private customersField() As Customers

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set(ByVal value As OperationRequest)
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Filled from repeated Customers elements in the order they appear. Guard against Nothing
        ''' before iterating, as with the search response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Customers")> _
        Public Property Customers() As Customers()
            Get
                Return Me.customersField
            End Get
            Set(ByVal value As Customers())
                Me.customersField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class SimilarityLookup

        ''' <summary>
        ''' Request wrapper for a similarity lookup. It follows the same six-string header pattern;
        ''' only the Shared and Request types differ, and they decide which parameter elements are
        ''' written.
        ''' </summary>
        Private marketplaceDomainField As String

        ''' <summary>
        ''' Carried as element text without any check; each request wrapper needs its own assignment
        ''' before being sent.
        ''' </summary>
        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        ''' <summary>
        ''' Copied verbatim like the other header strings; no boolean parsing happens in this class.
        ''' </summary>
        Private validateField As String

        Private xMLEscapingField As String

        Private sharedField As SimilarityLookupRequest

        Private requestField() As SimilarityLookupRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set(ByVal value As String)
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set(ByVal value As String)
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                Me.subscriptionIdField = value
            End Set
        End Property

        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property

        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property

        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set(ByVal value As String)
                Me.xMLEscapingField = value
            End Set
        End Property

        ''' <summary>
        ''' Single Shared element typed as SimilarityLookupRequest; it is written separately from
        ''' the Request array and is not merged into it here.
        ''' </summary>
        Public Property [Shared]() As SimilarityLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set(ByVal value As SimilarityLookupRequest)
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened request array: for example, three entries produce three Request siblings
        ''' inside SimilarityLookup, in the same order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
        Public Property Request() As SimilarityLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As SimilarityLookupRequest())
                Me.requestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class SimilarityLookupResponse

        ''' <summary>
        ''' Response to a similarity lookup. Results arrive as Items blocks rather than Customers,
        ''' with the echoed OperationRequest alongside them.
        ''' </summary>
        Private operationRequestField As OperationRequest

        Private itemsField() As Items

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set(ByVal value As OperationRequest)
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Each Items element becomes one entry in document order, with no wrapper element. A
        ''' response with no Items elements gives a missing or empty array, so check before
        ''' indexing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Items")> _
        Public Property Items() As Items()
            Get
                Return Me.itemsField
            End Get
            Set(ByVal value As Items())
                Me.itemsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class SellerLookup

        ''' <summary>
        ''' Request wrapper for a seller lookup, with the same header members as the other request
        ''' wrappers and SellerLookupRequest as the parameter type.
        ''' </summary>
        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        ''' <summary>
        ''' Plain text serialized under its own element name; nothing here validates its presence.
        ''' </summary>
        Private associateTagField As String

        Private validateField As String

        ''' <summary>
        ''' Left as a string, so the escaping mode text is sent exactly as assigned.
        ''' </summary>
        Private xMLEscapingField As String

        Private sharedField As SellerLookupRequest

        Private requestField() As SellerLookupRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set(ByVal value As String)
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set(ByVal value As String)
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                Me.subscriptionIdField = value
            End Set
        End Property

        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property

        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property

        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set(ByVal value As String)
                Me.xMLEscapingField = value
            End Set
        End Property

        ''' <summary>
        ''' Bracketed keyword name; writes one Shared element with SellerLookupRequest content when
        ''' it is set.
        ''' </summary>
        Public Property [Shared]() As SellerLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set(ByVal value As SellerLookupRequest)
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array of seller lookup requests; each entry is one Request element, and
        ''' Nothing entries or an empty array add none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
        Public Property Request() As SellerLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As SellerLookupRequest())
                Me.requestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class SellerLookupResponse

        ''' <summary>
        ''' Response to a seller lookup: the echoed OperationRequest plus Sellers blocks, which
        ''' mirror how Customers blocks are shaped.
        ''' </summary>
        Private operationRequestField As OperationRequest

        Private sellersField() As Sellers

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set(ByVal value As OperationRequest)
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Each Sellers element maps to one entry in document order; callers should handle Nothing
        ''' when no Sellers elements are returned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Sellers")> _
        Public Property Sellers() As Sellers()
            Get
                Return Me.sellersField
            End Get
            Set(ByVal value As Sellers())
                Me.sellersField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class Sellers

        ''' <summary>
        ''' Seller result block with the same layout as Customers: the Request it answers, text-held
        ''' counts and a flat array of Seller records.
        ''' </summary>
        Private requestField As Request

        Private totalResultsField As String

        Private totalPagesField As String

        Private sellerField() As Seller

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As Request)
                Me.requestField = value
            End Set
        End Property

        ''' <summary>
        ''' String-typed count tagged nonNegativeInteger. For example, "0" parses to 0, while
        ''' Nothing means the element was absent, and the two cases should be handled differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set(ByVal value As String)
                Me.totalResultsField = value
            End Set
        End Property

        ''' <summary>
        ''' Page count kept as text, the same way as TotalResults. It is not derived from
        ''' TotalResults or from the Seller array length here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set(ByVal value As String)
                Me.totalPagesField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array of Seller records. Its length reflects only the Seller elements present
        ''' in this block, not TotalResults.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Seller")> _
        Public Property Seller() As Seller()
            Get
                Return Me.sellerField
            End Get
            Set(ByVal value As Seller())
                Me.sellerField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CartGet

        ''' <summary>
        ''' Request wrapper for reading an existing cart, typed with CartGetRequest. It reuses the
        ''' same header members as every other wrapper in this file.
        ''' </summary>
        Private marketplaceDomainField As String

        ''' <summary>
        ''' Sent verbatim as element text; an unset value simply omits the element.
        ''' </summary>
        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        ''' <summary>
        ''' A raw string, so callers choose the exact text; this class neither defaults nor checks
        ''' it.
        ''' </summary>
        Private validateField As String

        Private xMLEscapingField As String

        Private sharedField As CartGetRequest

        Private requestField() As CartGetRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set(ByVal value As String)
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set(ByVal value As String)
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                Me.subscriptionIdField = value
            End Set
        End Property

        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property

        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property

        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set(ByVal value As String)
                Me.xMLEscapingField = value
            End Set
        End Property

        ''' <summary>
        ''' Bracketed because Shared is a keyword; a single CartGetRequest is written as the Shared
        ''' element.
        ''' </summary>
        Public Property [Shared]() As CartGetRequest
            Get
                Return Me.sharedField
            End Get
            Set(ByVal value As CartGetRequest)
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Each CartGetRequest becomes its own Request sibling element, in array order, with no
        ''' wrapper element around them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
        Public Property Request() As CartGetRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As CartGetRequest())
                Me.requestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CartGetResponse

        ''' <summary>
        ''' Response to a cart read. The result is an array of Cart objects, even when the caller
        ''' expects a single cart.
        ''' </summary>
        Private operationRequestField As OperationRequest

        Private cartField() As Cart

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set(ByVal value As OperationRequest)
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened from repeated Cart elements. A caller expecting one cart typically reads
        ''' Cart(0), which needs a prior check that the array is present and non-empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")> _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set(ByVal value As Cart())
                Me.cartField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class Cart

        ''' <summary>
        ''' Full cart state as returned by the cart operations: identifiers, totals, current and
        ''' saved items, and several product recommendation lists. Every member is optional and
        ''' stays Nothing when its element is absent.
        ''' </summary>
        Private requestField As Request

        ''' <summary>
        ''' Identifier text stored as received; nothing here checks it or relates it to the HMAC
        ''' fields.
        ''' </summary>
        Private cartIdField As String

        ''' <summary>
        ''' Kept exactly as received; this class never computes or verifies it.
        ''' </summary>
        Private hMACField As String

        ''' <summary>
        ''' A separate string from HMAC. Setting one does not update the other, so code that changes
        ''' either must keep the pair consistent itself.
        ''' </summary>
        Private uRLEncodedHMACField As String

        ''' <summary>
        ''' Stored as a String, not a Uri, so no URL parsing or validation happens here.
        ''' </summary>
        Private purchaseURLField As String

        ''' <summary>
        ''' Uses the Price type from Amazon01 through the alias import, so the Amazon01 definition
        ''' controls its structure.
        ''' </summary>
        Private subTotalField As Price

        ''' <summary>
        ''' Container for the items currently in the cart, including its own SubTotal. It is Nothing
        ''' when the response has no CartItems element.
        ''' </summary>
        Private cartItemsField As CartItems

        ''' <summary>
        ''' Separate container for saved items; its contents and subtotal are independent of
        ''' CartItems and are not combined with it here.
        ''' </summary>
        Private savedForLaterItemsField As SavedForLaterItems

        ''' <summary>
        ''' One of five recommendation arrays. Unlike the flattened arrays, these serialize inside a
        ''' wrapper element named after the property, as set by XmlArrayItem.
        ''' </summary>
        Private similarProductsField() As SimilarProductsSimilarProduct

        Private topSellersField() As TopSellersTopSeller

        Private newReleasesField() As NewReleasesNewRelease

        Private similarViewedProductsField() As SimilarViewedProductsSimilarViewedProduct

        ''' <summary>
        ''' Same wrapped-list form as the other recommendation arrays, with the longest item type
        ''' name in the file.
        ''' </summary>
        Private otherCategoriesSimilarProductsField() As OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As Request)
                Me.requestField = value
            End Set
        End Property

        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set(ByVal value As String)
                Me.cartIdField = value
            End Set
        End Property

        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set(ByVal value As String)
                Me.hMACField = value
            End Set
        End Property

        Public Property URLEncodedHMAC() As String
            Get
                Return Me.uRLEncodedHMACField
            End Get
            Set(ByVal value As String)
                Me.uRLEncodedHMACField = value
            End Set
        End Property

        Public Property PurchaseURL() As String
            Get
                Return Me.purchaseURLField
            End Get
            Set(ByVal value As String)
                Me.purchaseURLField = value
            End Set
        End Property

        Public Property SubTotal() As Price
            Get
                Return Me.subTotalField
            End Get
            Set(ByVal value As Price)
                Me.subTotalField = value
            End Set
        End Property

        Public Property CartItems() As CartItems
            Get
                Return Me.cartItemsField
            End Get
            Set(ByVal value As CartItems)
                Me.cartItemsField = value
            End Set
        End Property

        Public Property SavedForLaterItems() As SavedForLaterItems
            Get
                Return Me.savedForLaterItemsField
            End Get
            Set(ByVal value As SavedForLaterItems)
                Me.savedForLaterItemsField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem keeps a wrapper element: two entries are written as a SimilarProducts
        ''' element holding two SimilarProduct children. With IsNullable False, a Nothing entry
        ''' writes no element, so the array {a, Nothing, b} comes back with two items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SimilarProduct", IsNullable:=False)> _
        Public Property SimilarProducts() As SimilarProductsSimilarProduct()
            Get
                Return Me.similarProductsField
            End Get
            Set(ByVal value As SimilarProductsSimilarProduct())
                Me.similarProductsField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list: a TopSellers element containing TopSeller children. An empty, non-Nothing
        ''' array still writes the empty wrapper, while Nothing writes no wrapper at all.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TopSeller", IsNullable:=False)> _
        Public Property TopSellers() As TopSellersTopSeller()
            Get
                Return Me.topSellersField
            End Get
            Set(ByVal value As TopSellersTopSeller())
                Me.topSellersField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list of NewRelease children inside NewReleases. Null entries are dropped on
        ''' write because IsNullable is False.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("NewRelease", IsNullable:=False)> _
        Public Property NewReleases() As NewReleasesNewRelease()
            Get
                Return Me.newReleasesField
            End Get
            Set(ByVal value As NewReleasesNewRelease())
                Me.newReleasesField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list whose item type is declared in this file and holds only ASIN and Title.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SimilarViewedProduct", IsNullable:=False)> _
        Public Property SimilarViewedProducts() As SimilarViewedProductsSimilarViewedProduct()
            Get
                Return Me.similarViewedProductsField
            End Get
            Set(ByVal value As SimilarViewedProductsSimilarViewedProduct())
                Me.similarViewedProductsField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list of OtherCategoriesSimilarProduct children; its item type is also declared
        ''' in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("OtherCategoriesSimilarProduct", IsNullable:=False)> _
        Public Property OtherCategoriesSimilarProducts() As OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct()
            Get
                Return Me.otherCategoriesSimilarProductsField
            End Get
            Set(ByVal value As OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct())
                Me.otherCategoriesSimilarProductsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CartItems

        ''' <summary>
        ''' Cart contents: a SubTotal held as received plus the line items. SubTotal is not
        ''' recalculated from CartItem, so editing the array leaves the total unchanged.
        ''' </summary>
        Private subTotalField As Price

        Private cartItemField() As CartItem

        Public Property SubTotal() As Price
            Get
                Return Me.subTotalField
            End Get
            Set(ByVal value As Price)
                Me.subTotalField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened: each CartItem element directly inside CartItems becomes one entry, with no
        ''' extra wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CartItem")> _
        Public Property CartItem() As CartItem()
            Get
                Return Me.cartItemField
            End Get
            Set(ByVal value As CartItem())
                Me.cartItemField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class SavedForLaterItems

        ''' <summary>
        ''' Saved items use the CartItem type as well, but under the element name SavedForLaterItem,
        ''' so the same item handling code works for both lists.
        ''' </summary>
        Private subTotalField As Price

        Private savedForLaterItemField() As CartItem

        Public Property SubTotal() As Price
            Get
                Return Me.subTotalField
            End Get
            Set(ByVal value As Price)
                Me.subTotalField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name comes from the attribute, not the type name, so these items read from
        ''' and write to SavedForLaterItem elements even though each entry is a CartItem.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SavedForLaterItem")> _
        Public Property SavedForLaterItem() As CartItem()
            Get
                Return Me.savedForLaterItemField
            End Get
            Set(ByVal value As CartItem())
                Me.savedForLaterItemField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class SimilarViewedProductsSimilarViewedProduct

        ''' <summary>
        ''' Recommendation entry with two plain strings; ASIN is stored as text, and nothing checks
        ''' its format or that Title is present.
        ''' </summary>
        Private aSINField As String

        Private titleField As String

        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set(ByVal value As String)
                Me.aSINField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct

        ''' <summary>
        ''' Same two-string shape as the similar viewed product entry, but a separate type, so the
        ''' two lists are not interchangeable in code.
        ''' </summary>
        Private aSINField As String

        Private titleField As String

        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set(ByVal value As String)
                Me.aSINField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CartAdd

        ''' <summary>
        ''' Request wrapper for adding items to a cart, typed with CartAddRequest. Its header
        ''' members are serialized the same way as in CartGet.
        ''' </summary>
        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        ''' <summary>
        ''' Optional header text written as its own element only when set.
        ''' </summary>
        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        Private sharedField As CartAddRequest

        Private requestField() As CartAddRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set(ByVal value As String)
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set(ByVal value As String)
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                Me.subscriptionIdField = value
            End Set
        End Property

        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property

        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property

        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set(ByVal value As String)
                Me.xMLEscapingField = value
            End Set
        End Property

        ''' <summary>
        ''' Bracketed keyword property writing one Shared element built from a CartAddRequest.
        ''' </summary>
        Public Property [Shared]() As CartAddRequest
            Get
                Return Me.sharedField
            End Get
            Set(ByVal value As CartAddRequest)
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Each CartAddRequest in the array becomes one Request sibling, written in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
        Public Property Request() As CartAddRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As CartAddRequest())
                Me.requestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CartAddResponse

        ''' <summary>
        ''' Response to a cart add. It has the same layout as CartGetResponse, so returned carts can
        ''' be read with the same code.
        ''' </summary>
        Private operationRequestField As OperationRequest

        Private cartField() As Cart

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set(ByVal value As OperationRequest)
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Carts come back as a flattened array; check that it is non-empty before reading the
        ''' updated cart at index 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")> _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set(ByVal value As Cart())
                Me.cartField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CartCreate

        ''' <summary>
        ''' Request wrapper for creating a cart, typed with CartCreateRequest. It carries the same
        ''' six header strings as the other wrappers.
        ''' </summary>
        Private marketplaceDomainField As String

        ''' <summary>
        ''' Serialized as element text with no check; an unset value leaves the element out of the
        ''' request.
        ''' </summary>
        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        Private sharedField As CartCreateRequest

        Private requestField() As CartCreateRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set(ByVal value As String)
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set(ByVal value As String)
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                Me.subscriptionIdField = value
            End Set
        End Property

        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property

        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property

        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set(ByVal value As String)
                Me.xMLEscapingField = value
            End Set
        End Property

        ''' <summary>
        ''' Bracketed because Shared is a keyword; one CartCreateRequest is written as the Shared
        ''' element.
        ''' </summary>
        Public Property [Shared]() As CartCreateRequest
            Get
                Return Me.sharedField
            End Get
            Set(ByVal value As CartCreateRequest)
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened array: two create requests produce two consecutive Request elements directly
        ''' inside CartCreate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
        Public Property Request() As CartCreateRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As CartCreateRequest())
                Me.requestField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CartCreateResponse

        ''' <summary>
        ''' Response to a cart creation, with the same OperationRequest and Cart array layout as the
        ''' other cart responses.
        ''' </summary>
        Private operationRequestField As OperationRequest

        Private cartField() As Cart

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set(ByVal value As OperationRequest)
                Me.operationRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Each Cart element fills one entry. A new cart's CartId and HMAC values are read from
        ''' these entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")> _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set(ByVal value As Cart())
                Me.cartField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=True)> _
    Partial Public NotInheritable Class CartModify

        ''' <summary>
        ''' Request wrapper for changing a cart's contents, typed with CartModifyRequest. Its
        ''' headers follow the same pattern as the other cart wrappers.
        ''' </summary>
        Private marketplaceDomainField As String

        ''' <summary>
        ''' Sent as plain element text; as in every wrapper here, it must be assigned on this object
        ''' for it to appear in the request.
        ''' </summary>
        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private validateField As String

        Private xMLEscapingField As String

        Private sharedField As CartModifyRequest

        Private requestField() As CartModifyRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set(ByVal value As String)
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set(ByVal value As String)
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                Me.subscriptionIdField = value
            End Set
        End Property

        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property

        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property

        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set(ByVal value As String)
                Me.xMLEscapingField = value
            End Set
        End Property

        ''' <summary>
        ''' Bracketed keyword name; a CartModifyRequest set here is written as one Shared element.
        ''' </summary>
        Public Property [Shared]() As CartModifyRequest
            Get
                Return Me.sharedField
            End Get
            Set(ByVal value As CartModifyRequest)
                Me.sharedField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry becomes a Request sibling element; entries that are Nothing or an empty array
        ''' add no Request elements to the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
        Public Property Request() As CartModifyRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As CartModifyRequest())
                Me.requestField = value
            End Set
        End Property
    End Class

End Namespace
