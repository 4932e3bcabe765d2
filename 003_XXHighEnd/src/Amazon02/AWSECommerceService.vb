' Maps the request and response messages of the AWSECommerceService web service onto classes that
' System.Xml.Serialization.XmlSerializer reads and writes. Each request envelope, such as
' ListLookup, CartGet or SellerLookup, carries six string header values, one [Shared] request and
' a Request array, both typed to that operation's request class. Each response pairs an
' OperationRequest with an array of result containers such as Lists, Customers, Sellers or Cart,
' and those containers nest the actual records. No class holds logic: every property only stores
' or returns its private field. The serializer calls the setters while parsing and the getters
' while writing, and element names follow the property names unless an attribute overrides them.
Imports Microsoft.VisualBasic
Imports System
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02
Imports Price = XXHighEnd.Amazon01.Price

Namespace Amazon02
''' <summary>
''' Result container for a list lookup: echo, totals and the list records. The attributes repeated
''' on every class here make instances serializable by the runtime and let the debugger step over
''' the trivial accessors. They also map the class to an unnamed schema type in the service
''' namespace, so the XML is matched by element name, not by an xsi:type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class Lists
    ''' <summary>
    ''' Parsed Request element of this result set, kept as an object; nothing in this class reads
    ''' it.
    ''' </summary>
    Private requestField As Request

    ''' <summary>
    ''' Total count held as the raw element text, not a number, so callers must parse it; "120"
    ''' through Integer.Parse gives 120, while an unset value stays Nothing and Integer.Parse throws
    ''' on it.
    ''' </summary>
    Private totalResultsField As String

    Private totalPagesField As String

    ''' <summary>
    ''' Backing array for the List property; it stays Nothing until set, and then it is the exact
    ''' array the setter received.
    ''' </summary>
    Private listField() As List

    Public Property Request() As Request
        Get
            ' Returns the stored reference; the serializer calls this getter when it writes the
            ' element.
            Return Me.requestField
        End Get
        Set(ByVal value As Request)
            Me.requestField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType nonNegativeInteger names the schema type of the text; the XSD type is unbounded,
    ''' and a String holds any length of digits without overflowing a fixed-width integer.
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
    ''' Same text-only handling as TotalResults; nothing here checks that the two totals agree with
    ''' each other or with the length of List.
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
    ''' XmlElementAttribute flattens the array: each entry becomes its own List element directly
    ''' inside Lists, with no wrapper. Three entries give three sibling List elements, and a Nothing
    ''' array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("List")> _
    Public Property List() As List()
        Get
            Return Me.listField
        End Get
        Set(ByVal value As List())
            ' Keeps the caller's array itself, not a copy, so later edits to that array appear in
            ' this object and in any XML written from it.
            Me.listField = value
        End Set
    End Property
End Class

''' <summary>
''' Request envelope for a list lookup: six header strings written as child elements of the same
''' names, plus [Shared] and Request, which both use ListLookupRequest. The class only stores the
''' single request and the array side by side and does not merge them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class ListLookup
    Private marketplaceDomainField As String

    ''' <summary>
    ''' Credential identifier held and serialized as plain element text, exactly like the other
    ''' header strings.
    ''' </summary>
    Private aWSAccessKeyIdField As String

    Private subscriptionIdField As String

    Private associateTagField As String

    ''' <summary>
    ''' A String rather than a Boolean, so any text is accepted and written back unchanged, and no
    ''' True/False conversion takes place.
    ''' </summary>
    Private validateField As String

    ''' <summary>
    ''' Stored as an ordinary header value; setting it does not change how XmlSerializer escapes the
    ''' other fields of this object.
    ''' </summary>
    Private xMLEscapingField As String

    ''' <summary>
    ''' Single request slot of the same type as the entries in the Request array below.
    ''' </summary>
    Private sharedField As ListLookupRequest

    Private requestField() As ListLookupRequest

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
    ''' Shared is a Visual Basic keyword, so the brackets escape the identifier; the XML element is
    ''' still named Shared.
    ''' </summary>
    Public Property [Shared]() As ListLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set(ByVal value As ListLookupRequest)
            Me.sharedField = value
        End Set
    End Property

    ''' <summary>
    ''' Flattened the same way as Lists.List, so each array entry is a separate Request element,
    ''' which is why an array property carries a singular name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Request")> _
    Public Property Request() As ListLookupRequest()
        Get
            Return Me.requestField
        End Get
        Set(ByVal value As ListLookupRequest())
            Me.requestField = value
        End Set
    End Property
End Class

''' <summary>
''' Top-level answer to a list lookup: the OperationRequest element followed by any number of Lists
''' containers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class ListLookupResponse
    Private operationRequestField As OperationRequest

    ''' <summary>
    ''' Holds Lists containers, not List records; each container brings its own totals and its own
    ''' List array.
    ''' </summary>
    Private listsField() As Lists

    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set(ByVal value As OperationRequest)
            Me.operationRequestField = value
        End Set
    End Property

    ''' <summary>
    ''' Each container is a sibling Lists element under the response, so two Lists elements yield an
    ''' array of length two.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Lists")> _
    Public Property Lists() As Lists()
        Get
            Return Me.listsField
        End Get
        Set(ByVal value As Lists())
            Me.listsField = value
        End Set
    End Property
End Class

''' <summary>
''' Envelope for a customer content search with the same header and [Shared]/Request layout as
''' ListLookup. Because both slots are typed to CustomerContentSearchRequest, request objects built
''' for another operation cannot be placed here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CustomerContentSearch
    Private marketplaceDomainField As String

    Private aWSAccessKeyIdField As String

    Private subscriptionIdField As String

    Private associateTagField As String

    Private validateField As String

    Private xMLEscapingField As String

    ''' <summary>
    ''' Typed to CustomerContentSearchRequest; assigning a request class from another operation
    ''' fails at compile time.
    ''' </summary>
    Private sharedField As CustomerContentSearchRequest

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
    ''' Same keyword escape as ListLookup.[Shared]; the element is named Shared.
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
    ''' Flattened: one Request element per array entry, with no wrapper element.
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

''' <summary>
''' Answer to a customer content search. It has the identical shape of
''' CustomerContentLookupResponse, so both responses fill the same Customers and Customer classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CustomerContentSearchResponse
    Private operationRequestField As OperationRequest

    ''' <summary>
    ''' Array of Customers containers; each container carries its own totals and records.
    ''' </summary>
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
    ''' Flattened array: every Customers element directly under the response becomes one entry.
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

''' <summary>
''' Result page of customers with the same Request, TotalResults and TotalPages layout as Lists and
''' Sellers. Its totals are likewise kept as text and not computed from the Customer array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class Customers
    Private requestField As Request

    ''' <summary>
    ''' Raw text of the count; parse it before doing arithmetic, because the string is not checked
    ''' against the nonNegativeInteger type when it is set in code.
    ''' </summary>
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

    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
    Public Property TotalResults() As String
        Get
            Return Me.totalResultsField
        End Get
        Set(ByVal value As String)
            Me.totalResultsField = value
        End Set
    End Property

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
    ''' Each Customer element directly inside Customers maps to one entry of this array.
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

''' <summary>
''' One customer record. The identifying values are plain strings, while Location, CustomerReviews
''' and Tags hold nested objects that stay Nothing until set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class Customer
    ''' <summary>
    ''' Identifier string, stored without any format check.
    ''' </summary>
    Private customerIdField As String

    Private nicknameField As String

    ''' <summary>
    ''' Kept as raw text with no date parsing, so its format is whatever the XML carries; convert it
    ''' before comparing or sorting by date.
    ''' </summary>
    Private birthdayField As String

    ''' <summary>
    ''' Only the identifier of a wish list; this class holds none of that list's contents.
    ''' </summary>
    Private wishListIdField As String

    ''' <summary>
    ''' Nested location object; when it is Nothing, the serializer writes no Location element.
    ''' </summary>
    Private locationField As CustomerLocation

    ''' <summary>
    ''' Array, because a customer record may contain several CustomerReviews elements, which are
    ''' flattened by the attribute on the property.
    ''' </summary>
    Private customerReviewsField() As CustomerReviews

    ''' <summary>
    ''' One Tags object, unlike the CustomerReviews array, so the property holds a single Tags
    ''' value.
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
    ''' Flattened: each CustomerReviews element under Customer becomes one entry, and the element
    ''' name matches the property name.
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

''' <summary>
''' Location split into four independent strings. None is derived from another, so
''' UserDefinedLocation can disagree with City, State and Country.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CustomerLocation
    ''' <summary>
    ''' Free text kept apart from the structured parts below; nothing here fills it from them.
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

''' <summary>
''' Envelope for a customer content lookup, with the same header layout as CustomerContentSearch but
''' typed with CustomerContentLookupRequest in both request slots.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CustomerContentLookup
    Private marketplaceDomainField As String

    Private aWSAccessKeyIdField As String

    Private subscriptionIdField As String

    Private associateTagField As String

    Private validateField As String

    Private xMLEscapingField As String

    ''' <summary>
    ''' Single request of the same type as the Request array entries; both are serialized
    ''' independently.
    ''' </summary>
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

    Public Property [Shared]() As CustomerContentLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set(ByVal value As CustomerContentLookupRequest)
            Me.sharedField = value
        End Set
    End Property

    ''' <summary>
    ''' Flattened Request elements, one per CustomerContentLookupRequest in the array.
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

''' <summary>
''' Answer to a customer content lookup, carrying the same Customers containers as the search
''' response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CustomerContentLookupResponse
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
    ''' Each Customers element directly under the response becomes one array entry, in document
    ''' order.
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

''' <summary>
''' Envelope for a similarity lookup, with the common six header strings plus [Shared] and Request
''' typed to SimilarityLookupRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class SimilarityLookup
    Private marketplaceDomainField As String

    Private aWSAccessKeyIdField As String

    Private subscriptionIdField As String

    Private associateTagField As String

    Private validateField As String

    Private xMLEscapingField As String

    Private sharedField As SimilarityLookupRequest

    ''' <summary>
    ''' Array of SimilarityLookupRequest entries, written as repeated Request elements by the
    ''' attribute on the property.
    ''' </summary>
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

    Public Property [Shared]() As SimilarityLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set(ByVal value As SimilarityLookupRequest)
            Me.sharedField = value
        End Set
    End Property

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

''' <summary>
''' Answer to a similarity lookup: the OperationRequest followed by Items containers, not a
''' dedicated similarity result type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class SimilarityLookupResponse
    Private operationRequestField As OperationRequest

    ''' <summary>
    ''' Holds Items containers as parsed; each entry comes from one Items element.
    ''' </summary>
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
    ''' Flattened: repeated Items elements under the response, with no wrapping element.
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

''' <summary>
''' Envelope for a seller lookup, with the common header strings and both request slots typed to
''' SellerLookupRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class SellerLookup
    Private marketplaceDomainField As String

    Private aWSAccessKeyIdField As String

    Private subscriptionIdField As String

    Private associateTagField As String

    Private validateField As String

    Private xMLEscapingField As String

    Private sharedField As SellerLookupRequest

    ''' <summary>
    ''' Request array for seller lookups; each entry serializes as its own Request element.
    ''' </summary>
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

    Public Property [Shared]() As SellerLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set(ByVal value As SellerLookupRequest)
            Me.sharedField = value
        End Set
    End Property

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

''' <summary>
''' Answer to a seller lookup, pairing the OperationRequest with Sellers containers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class SellerLookupResponse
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
    ''' Each Sellers element becomes one entry, so the array length equals the number of Sellers
    ''' elements read.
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

''' <summary>
''' Result page of sellers, with the same echo-and-totals layout as Lists and Customers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class Sellers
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
    ''' Count kept as text; a value set in code is written back as given, without parsing.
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
    ''' Flattened array of Seller records, one per Seller element inside Sellers.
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

''' <summary>
''' Envelope for fetching a cart, with the common header strings and both request slots typed to
''' CartGetRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CartGet
    Private marketplaceDomainField As String

    Private aWSAccessKeyIdField As String

    Private subscriptionIdField As String

    Private associateTagField As String

    Private validateField As String

    Private xMLEscapingField As String

    Private sharedField As CartGetRequest

    ''' <summary>
    ''' Array of CartGetRequest entries, each written as a separate Request element.
    ''' </summary>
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

    Public Property [Shared]() As CartGetRequest
        Get
            Return Me.sharedField
        End Get
        Set(ByVal value As CartGetRequest)
            Me.sharedField = value
        End Set
    End Property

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

''' <summary>
''' Answer to a cart fetch. It has the same shape as CartAddResponse, so adding and fetching both
''' deliver Cart objects of the same class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CartGetResponse
    Private operationRequestField As OperationRequest

    ''' <summary>
    ''' Array of Cart objects, one per Cart element in the response.
    ''' </summary>
    Private cartField() As Cart

    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set(ByVal value As OperationRequest)
            Me.operationRequestField = value
        End Set
    End Property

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

''' <summary>
''' State of one cart: identifiers, a cart-wide subtotal, two item groups and five recommendation
''' arrays. The item groups are nested objects, while the recommendation arrays use wrapped lists.
''' All values are stored exactly as parsed, and nothing here recomputes or cross-checks them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class Cart
    ''' <summary>
    ''' Parsed Request element for this cart; the class never reads it.
    ''' </summary>
    Private requestField As Request

    ''' <summary>
    ''' Plain string; nothing in this class checks it against the HMAC values.
    ''' </summary>
    Private cartIdField As String

    ''' <summary>
    ''' Stored independently of URLEncodedHMAC; the class does not encode one into the other.
    ''' </summary>
    Private hMACField As String

    ''' <summary>
    ''' Filled from its own element, not derived from HMAC, so the two can disagree if either is set
    ''' by hand.
    ''' </summary>
    Private uRLEncodedHMACField As String

    ''' <summary>
    ''' Kept as a String rather than a Uri, so no URL parsing or validation happens on read or
    ''' write.
    ''' </summary>
    Private purchaseURLField As String

    ''' <summary>
    ''' Amazon01 Price through the alias. It is stored as given and not summed from
    ''' CartItems.SubTotal or SavedForLaterItems.SubTotal.
    ''' </summary>
    Private subTotalField As Price

    ''' <summary>
    ''' Active cart lines and their subtotal; Nothing when no CartItems element was set.
    ''' </summary>
    Private cartItemsField As CartItems

    ''' <summary>
    ''' Second item group with its own subtotal, kept apart from CartItems.
    ''' </summary>
    Private savedForLaterItemsField As SavedForLaterItems

    ''' <summary>
    ''' Backing array for the wrapped SimilarProducts list; element type
    ''' SimilarProductsSimilarProduct.
    ''' </summary>
    Private similarProductsField() As SimilarProductsSimilarProduct

    Private topSellersField() As TopSellersTopSeller

    Private newReleasesField() As NewReleasesNewRelease

    Private similarViewedProductsField() As SimilarViewedProductsSimilarViewedProduct

    ''' <summary>
    ''' Entries share the ASIN and Title shape of SimilarViewedProductsSimilarViewedProduct, yet the
    ''' two are different classes.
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

    ''' <summary>
    ''' Returns the cart-wide subtotal reference without copying it.
    ''' </summary>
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
    ''' XmlArrayItemAttribute makes a wrapped list: one SimilarProducts element holding one
    ''' SimilarProduct child per entry, so two entries write one wrapper with two children.
    ''' IsNullable False means a Nothing entry is skipped rather than written with xsi:nil.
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
    ''' Wrapped list: a TopSellers element containing TopSeller children, with Nothing entries left
    ''' out when writing.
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
    ''' Wrapped like the other recommendation lists; the children are named NewRelease inside a
    ''' NewReleases element.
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
    ''' Wrapper SimilarViewedProducts with SimilarViewedProduct children, each read into one
    ''' SimilarViewedProductsSimilarViewedProduct.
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
    ''' Wrapper OtherCategoriesSimilarProducts with OtherCategoriesSimilarProduct children; unlike
    ''' CartItems, the array sits inside this extra wrapper element.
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

''' <summary>
''' Active cart lines together with their own subtotal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CartItems
    ''' <summary>
    ''' Subtotal of this group only, held as an Amazon01 Price, separate from Cart.SubTotal.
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
    ''' Flattened: each CartItem element inside CartItems becomes one CartItem entry.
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

''' <summary>
''' Saved lines that use the same CartItem class as CartItems but are read from SavedForLaterItem
''' elements. The element name, not the type, tells the two groups apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class SavedForLaterItems
    Private subTotalField As Price

    ''' <summary>
    ''' Holds CartItem objects even though the XML elements are named SavedForLaterItem.
    ''' </summary>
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
    ''' The attribute renames the flattened entries to SavedForLaterItem. Without it they would be
    ''' written under the property name, which here is the same text.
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

''' <summary>
''' Entry of Cart.SimilarViewedProducts: a product reference made of two strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class SimilarViewedProductsSimilarViewedProduct
    ''' <summary>
    ''' Product identifier text, not checked for length or format.
    ''' </summary>
    Private aSINField As String

    ''' <summary>
    ''' Display title, stored exactly as received.
    ''' </summary>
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

''' <summary>
''' Same two string fields as SimilarViewedProductsSimilarViewedProduct, but a separate class, so
''' moving an entry between the two arrays requires copying the fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct
    ''' <summary>
    ''' Product identifier string of this recommendation entry.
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

''' <summary>
''' Envelope for adding to a cart, with the common header strings and both request slots typed to
''' CartAddRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CartAdd
    Private marketplaceDomainField As String

    Private aWSAccessKeyIdField As String

    Private subscriptionIdField As String

    Private associateTagField As String

    Private validateField As String

    Private xMLEscapingField As String

    ''' <summary>
    ''' Single CartAddRequest slot serialized as the Shared element, next to the Request array.
    ''' </summary>
    Private sharedField As CartAddRequest

    ''' <summary>
    ''' Array of CartAddRequest entries, each serialized as a separate Request element.
    ''' </summary>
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

    Public Property [Shared]() As CartAddRequest
        Get
            Return Me.sharedField
        End Get
        Set(ByVal value As CartAddRequest)
            Me.sharedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Request")> _
    Public Property Request() As CartAddRequest()
        Get
            Return Me.requestField
        End Get
        Set(ByVal value As CartAddRequest())
            ' Keeps the caller's array reference, so entries changed after assignment are the ones
            ' that get written.
            Me.requestField = value
        End Set
    End Property
End Class

''' <summary>
''' Answer to an add-to-cart call, with the same OperationRequest-plus-Cart layout as
''' CartGetResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=True)> _
Public NotInheritable Class CartAddResponse
    Private operationRequestField As OperationRequest

    ''' <summary>
    ''' Cart objects as parsed, one per Cart element.
    ''' </summary>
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
    ''' Flattened: repeated Cart elements directly under the response, with no wrapper element.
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
End Namespace
